' Client-side SOAP proxy methods that send report and reconciliation requests to a remote web
' service and hand back System.Data.DataTable results. Operations appear as a blocking function
' that calls Invoke and casts the first result, a short Async overload that forwards a Nothing
' userState, and a full Async overload that caches a completion delegate in a class field before
' calling InvokeAsync. When an async request ends, the base class runs the matching private
' On...OperationCompleted handler. That handler repackages the InvokeCompletedEventArgs into an
' operation-specific event-args object and raises the matching Completed event. The operation name
' string and the order of the object array must agree with the attributed method, because both
' shape the wrapped, literal request body.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class ServiceNVRetaguarda
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion handler for dsCR_compras_grafico_guia_data_compra_entrega. The base class calls
    ''' it through the cached callback delegate once the request ends. The call is posted to the
    ''' SynchronizationContext captured when InvokeAsync started, so a call begun on a Windows Forms
    ''' UI thread finishes on that thread.
    ''' </summary>
    Private Sub OndsCR_compras_grafico_guia_data_compra_entregaOperationCompleted(ByVal arg As Object)
        ' The compiler-generated backing field of the event is Nothing while no handler is
        ' attached; in that case the outcome, including any error, is dropped without notice.
        If (Not (Me.dsCR_compras_grafico_guia_data_compra_entregaCompletedEvent) Is Nothing) Then
            ' The parameter is typed Object because the callback delegate takes Object; the base
            ' class passes an InvokeCompletedEventArgs, so this cast matches what arrives.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged, so subscribers
            ' check Error and Cancelled before relying on the returned data.
            RaiseEvent dsCR_compras_grafico_guia_data_compra_entregaCompleted(Me, New dsCR_compras_grafico_guia_data_compra_entregaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_agrupado_vendedor_marca_tipo_grupo_categoria", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_agrupado_vendedor_marca_tipo_grupo_categoria(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_cod_marca As Integer, ByVal wn_codtipo As Integer, ByVal wc_grupo As String, ByVal tbGrupos As System.Data.DataTable, ByVal wc_genero As String, ByVal tbGeneros As System.Data.DataTable, ByVal wc_categoria As String, ByVal wn_codloja As Integer, ByVal tbCategorias As System.Data.DataTable, ByVal wl_cadastro As Boolean, ByVal wd_cadastro As Date) As System.Data.DataTable
        ' Invoke finds this method by the name string through reflection to read its
        ' SoapDocumentMethodAttribute, then serializes the array in signature order and blocks
        ' until the reply arrives. The 14 values map one to one: tbGrupos is index 6, and
        ' wn_codloja sits at index 10, between wc_categoria and tbCategorias. Renaming the method
        ' without changing the string breaks the lookup.
        Dim results() As Object = Me.Invoke("dsCR_agrupado_vendedor_marca_tipo_grupo_categoria", New Object() {wn_registro, wd_inicio, wd_final, wn_cod_marca, wn_codtipo, wc_grupo, tbGrupos, wc_genero, tbGeneros, wc_categoria, wn_codloja, tbCategorias, wl_cadastro, wd_cadastro})
        ' With no ByRef parameters, the reply array holds only the return value, at index 0. A
        ' server-side error surfaces earlier, as a SoapException thrown by Invoke, so this line
        ' runs only on a normal reply.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCR_agrupado_vendedor_marca_tipo_grupo_categoriaAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_cod_marca As Integer, ByVal wn_codtipo As Integer, ByVal wc_grupo As String, ByVal tbGrupos As System.Data.DataTable, ByVal wc_genero As String, ByVal tbGeneros As System.Data.DataTable, ByVal wc_categoria As String, ByVal wn_codloja As Integer, ByVal tbCategorias As System.Data.DataTable, ByVal wl_cadastro As Boolean, ByVal wd_cadastro As Date)
        ' Passes Nothing as userState. Several such calls may be pending at once, but none can be
        ' singled out later with CancelAsync.
        Me.dsCR_agrupado_vendedor_marca_tipo_grupo_categoriaAsync(wn_registro, wd_inicio, wd_final, wn_cod_marca, wn_codtipo, wc_grupo, tbGrupos, wc_genero, tbGeneros, wc_categoria, wn_codloja, tbCategorias, wl_cadastro, wd_cadastro, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCR_agrupado_vendedor_marca_tipo_grupo_categoriaAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_cod_marca As Integer, ByVal wn_codtipo As Integer, ByVal wc_grupo As String, ByVal tbGrupos As System.Data.DataTable, ByVal wc_genero As String, ByVal tbGeneros As System.Data.DataTable, ByVal wc_categoria As String, ByVal wn_codloja As Integer, ByVal tbCategorias As System.Data.DataTable, ByVal wl_cadastro As Boolean, ByVal wd_cadastro As Date, ByVal userState As Object)
        ' The delegate is built on the first async call only and stored in a field, so later calls
        ' reuse one instance instead of allocating a new one per request.
        If (Me.dsCR_agrupado_vendedor_marca_tipo_grupo_categoriaOperationCompleted Is Nothing) Then
            ' Binding the handler with AddressOf on this instance is what makes the later event
            ' report Me as its sender.
            Me.dsCR_agrupado_vendedor_marca_tipo_grupo_categoriaOperationCompleted = AddressOf Me.OndsCR_agrupado_vendedor_marca_tipo_grupo_categoriaOperationCompleted
        End If
        ' A non-Nothing userState must be unique among calls still pending on this proxy, or the
        ' base class rejects it. The argument array must list the same values in the same order as
        ' the synchronous overload.
        Me.InvokeAsync("dsCR_agrupado_vendedor_marca_tipo_grupo_categoria", New Object() {wn_registro, wd_inicio, wd_final, wn_cod_marca, wn_codtipo, wc_grupo, tbGrupos, wc_genero, tbGeneros, wc_categoria, wn_codloja, tbCategorias, wl_cadastro, wd_cadastro}, Me.dsCR_agrupado_vendedor_marca_tipo_grupo_categoriaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Unlike the synchronous path, an error from the service does not throw here; it arrives in
    ''' invokeArgs.Error.
    ''' </summary>
    Private Sub OndsCR_agrupado_vendedor_marca_tipo_grupo_categoriaOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsCR_agrupado_vendedor_marca_tipo_grupo_categoriaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' RaiseEvent runs every subscriber synchronously before this handler returns, so a
            ' slow subscriber delays whatever posted the callback.
            RaiseEvent dsCR_agrupado_vendedor_marca_tipo_grupo_categoriaCompleted(Me, New dsCR_agrupado_vendedor_marca_tipo_grupo_categoriaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_estoque_vendas_pedido", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_estoque_vendas_pedido(ByVal wn_registro As Integer, ByVal wn_codmodelo As Integer, ByVal tbGrupo As System.Data.DataTable, ByVal tbGenero As System.Data.DataTable, ByVal tbCategoria As System.Data.DataTable, ByVal tbSubCategoria As System.Data.DataTable, ByVal tbMarca As System.Data.DataTable, ByVal tbDatas As System.Data.DataTable, ByVal wn_vlminimo As Single, ByVal wn_vlmaximo As Single) As System.Data.DataTable
        ' Ten values go out in order: tbGrupo through tbDatas fill indices 2 to 7, and the two
        ' Single bounds fill 8 and 9. The serializer writes each DataTable with its schema, and a
        ' table with an empty TableName cannot be serialized, so every table passed here needs a
        ' name.
        Dim results() As Object = Me.Invoke("dsCR_estoque_vendas_pedido", New Object() {wn_registro, wn_codmodelo, tbGrupo, tbGenero, tbCategoria, tbSubCategoria, tbMarca, tbDatas, wn_vlminimo, wn_vlmaximo})
        ' The returned table is a new object built from the reply XML and is not linked to any of
        ' the tables sent.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCR_estoque_vendas_pedidoAsync(ByVal wn_registro As Integer, ByVal wn_codmodelo As Integer, ByVal tbGrupo As System.Data.DataTable, ByVal tbGenero As System.Data.DataTable, ByVal tbCategoria As System.Data.DataTable, ByVal tbSubCategoria As System.Data.DataTable, ByVal tbMarca As System.Data.DataTable, ByVal tbDatas As System.Data.DataTable, ByVal wn_vlminimo As Single, ByVal wn_vlmaximo As Single)
        ' Forwards all ten values unchanged and adds a Nothing userState.
        Me.dsCR_estoque_vendas_pedidoAsync(wn_registro, wn_codmodelo, tbGrupo, tbGenero, tbCategoria, tbSubCategoria, tbMarca, tbDatas, wn_vlminimo, wn_vlmaximo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCR_estoque_vendas_pedidoAsync(ByVal wn_registro As Integer, ByVal wn_codmodelo As Integer, ByVal tbGrupo As System.Data.DataTable, ByVal tbGenero As System.Data.DataTable, ByVal tbCategoria As System.Data.DataTable, ByVal tbSubCategoria As System.Data.DataTable, ByVal tbMarca As System.Data.DataTable, ByVal tbDatas As System.Data.DataTable, ByVal wn_vlminimo As Single, ByVal wn_vlmaximo As Single, ByVal userState As Object)
        ' Same lazy setup as the other operations; the field is set once and never cleared in this
        ' code.
        If (Me.dsCR_estoque_vendas_pedidoOperationCompleted Is Nothing) Then
            Me.dsCR_estoque_vendas_pedidoOperationCompleted = AddressOf Me.OndsCR_estoque_vendas_pedidoOperationCompleted
        End If
        ' wn_vlminimo and wn_vlmaximo are sent as xsd:float values, so they keep only about seven
        ' significant digits.
        Me.InvokeAsync("dsCR_estoque_vendas_pedido", New Object() {wn_registro, wn_codmodelo, tbGrupo, tbGenero, tbCategoria, tbSubCategoria, tbMarca, tbDatas, wn_vlminimo, wn_vlmaximo}, Me.dsCR_estoque_vendas_pedidoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handler for dsCR_estoque_vendas_pedido, reached only through the delegate stored by the full
    ''' Async overload.
    ''' </summary>
    Private Sub OndsCR_estoque_vendas_pedidoOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsCR_estoque_vendas_pedidoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState here is the object the caller passed to the Async overload, or Nothing
            ' from the short overload, which lets one handler tell concurrent calls apart.
            RaiseEvent dsCR_estoque_vendas_pedidoCompleted(Me, New dsCR_estoque_vendas_pedidoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_vendas_dia_semana", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_vendas_dia_semana(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_lojainicio As Integer, ByVal wn_lojafinal As Integer, ByVal wl_dom As Boolean, ByVal wl_seg As Boolean, ByVal wl_ter As Boolean, ByVal wl_qua As Boolean, ByVal wl_qui As Boolean, ByVal wl_sex As Boolean, ByVal wl_sab As Boolean) As System.Data.DataTable
        ' The seven Boolean flags fill indices 5 through 11 of a 12-element array, with wl_dom at
        ' 5 and wl_sab at 11. Swapping two of them would send a different set of days with no
        ' compile-time or runtime error, since all seven share one type.
        Dim results() As Object = Me.Invoke("dsCR_vendas_dia_semana", New Object() {wn_registro, wd_inicio, wd_final, wn_lojainicio, wn_lojafinal, wl_dom, wl_seg, wl_ter, wl_qua, wl_qui, wl_sex, wl_sab})
        ' The cast yields Nothing when the reply carries no table, so callers test for Nothing
        ' before reading rows.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCR_vendas_dia_semanaAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_lojainicio As Integer, ByVal wn_lojafinal As Integer, ByVal wl_dom As Boolean, ByVal wl_seg As Boolean, ByVal wl_ter As Boolean, ByVal wl_qua As Boolean, ByVal wl_qui As Boolean, ByVal wl_sex As Boolean, ByVal wl_sab As Boolean)
        ' Keeps the twelve arguments in the same order as the function above; only userState is
        ' added.
        Me.dsCR_vendas_dia_semanaAsync(wn_registro, wd_inicio, wd_final, wn_lojainicio, wn_lojafinal, wl_dom, wl_seg, wl_ter, wl_qua, wl_qui, wl_sex, wl_sab, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCR_vendas_dia_semanaAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_lojainicio As Integer, ByVal wn_lojafinal As Integer, ByVal wl_dom As Boolean, ByVal wl_seg As Boolean, ByVal wl_ter As Boolean, ByVal wl_qua As Boolean, ByVal wl_qui As Boolean, ByVal wl_sex As Boolean, ByVal wl_sab As Boolean, ByVal userState As Object)
        ' The check against Nothing keeps the delegate stable across calls, so the base class
        ' always posts to the same handler for this operation.
        If (Me.dsCR_vendas_dia_semanaOperationCompleted Is Nothing) Then
            Me.dsCR_vendas_dia_semanaOperationCompleted = AddressOf Me.OndsCR_vendas_dia_semanaOperationCompleted
        End If
        ' wd_inicio and wd_final are sent as xsd:dateTime values.
        Me.InvokeAsync("dsCR_vendas_dia_semana", New Object() {wn_registro, wd_inicio, wd_final, wn_lojainicio, wn_lojafinal, wl_dom, wl_seg, wl_ter, wl_qua, wl_qui, wl_sex, wl_sab}, Me.dsCR_vendas_dia_semanaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for dsCR_vendas_dia_semana.
    ''' </summary>
    Private Sub OndsCR_vendas_dia_semanaOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsCR_vendas_dia_semanaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The operation-specific args class gets the raw results array, not the cast table.
            RaiseEvent dsCR_vendas_dia_semanaCompleted(Me, New dsCR_vendas_dia_semanaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_horario_pico", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_horario_pico(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer) As System.Data.DataTable
        ' Four values: a registration number, two dates and a store code, at indices 0 to 3.
        Dim results() As Object = Me.Invoke("dsCR_horario_pico", New Object() {wn_registro, wd_inicio, wd_final, wn_codloja})
        ' A reply whose first element is not a DataTable would make this CType throw
        ' InvalidCastException on the caller's thread.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCR_horario_picoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer)
        ' Convenience overload; the only difference from the full overload is the Nothing
        ' userState.
        Me.dsCR_horario_picoAsync(wn_registro, wd_inicio, wd_final, wn_codloja, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCR_horario_picoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal userState As Object)
        ' The delegate field for this operation is separate from every other operation's field, so
        ' each operation routes to its own handler.
        If (Me.dsCR_horario_picoOperationCompleted Is Nothing) Then
            Me.dsCR_horario_picoOperationCompleted = AddressOf Me.OndsCR_horario_picoOperationCompleted
        End If
        ' Returns as soon as the request is queued; the result arrives later through
        ' OndsCR_horario_picoOperationCompleted.
        Me.InvokeAsync("dsCR_horario_pico", New Object() {wn_registro, wd_inicio, wd_final, wn_codloja}, Me.dsCR_horario_picoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handler for dsCR_horario_pico, run on the captured synchronization context.
    ''' </summary>
    Private Sub OndsCR_horario_picoOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsCR_horario_picoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' When Cancelled is True, for instance after CancelAsync with the same userState, the
            ' args still carry that userState, so a subscriber can tell which request was stopped.
            RaiseEvent dsCR_horario_picoCompleted(Me, New dsCR_horario_picoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_datas_recebimento_estoque_geral", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_datas_recebimento_estoque_geral(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal tbCodigoModeloCor As System.Data.DataTable) As System.Data.DataTable
        ' tbCodigoModeloCor is serialized whole, schema and rows, at index 2; large tables grow
        ' the request body in proportion.
        Dim results() As Object = Me.Invoke("dsCR_datas_recebimento_estoque_geral", New Object() {wn_registro, wn_codloja, tbCodigoModeloCor})
        ' Index 0 is the service's return value; there are no output parameters to read at later
        ' indices.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCR_datas_recebimento_estoque_geralAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal tbCodigoModeloCor As System.Data.DataTable)
        ' Adds Nothing as the fourth argument and changes nothing else.
        Me.dsCR_datas_recebimento_estoque_geralAsync(wn_registro, wn_codloja, tbCodigoModeloCor, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCR_datas_recebimento_estoque_geralAsync(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal tbCodigoModeloCor As System.Data.DataTable, ByVal userState As Object)
        ' Lazily stores the handler delegate the first time any caller starts this operation
        ' asynchronously.
        If (Me.dsCR_datas_recebimento_estoque_geralOperationCompleted Is Nothing) Then
            Me.dsCR_datas_recebimento_estoque_geralOperationCompleted = AddressOf Me.OndsCR_datas_recebimento_estoque_geralOperationCompleted
        End If
        ' The name string must equal the public function's name exactly, since the base class
        ' resolves the SOAP attribute through it.
        Me.InvokeAsync("dsCR_datas_recebimento_estoque_geral", New Object() {wn_registro, wn_codloja, tbCodigoModeloCor}, Me.dsCR_datas_recebimento_estoque_geralOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for dsCR_datas_recebimento_estoque_geral.
    ''' </summary>
    Private Sub OndsCR_datas_recebimento_estoque_geralOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsCR_datas_recebimento_estoque_geralCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive this proxy as sender, so they can start a follow-up call on the
            ' same instance from inside the handler.
            RaiseEvent dsCR_datas_recebimento_estoque_geralCompleted(Me, New dsCR_datas_recebimento_estoque_geralCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_vendas_loja_ano", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_vendas_loja_ano(ByVal wn_registro As Integer, ByVal wn_ano As Integer, ByVal wn_loja As Integer) As System.Data.DataTable
        ' wn_ano and wn_loja are plain Integers sent at indices 1 and 2; no range check happens on
        ' this side.
        Dim results() As Object = Me.Invoke("dsCR_vendas_loja_ano", New Object() {wn_registro, wn_ano, wn_loja})
        ' Blocking call: the calling thread waits for the whole HTTP round trip before this cast
        ' runs.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCR_vendas_loja_anoAsync(ByVal wn_registro As Integer, ByVal wn_ano As Integer, ByVal wn_loja As Integer)
        ' Short overload; passes Nothing as userState.
        Me.dsCR_vendas_loja_anoAsync(wn_registro, wn_ano, wn_loja, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCR_vendas_loja_anoAsync(ByVal wn_registro As Integer, ByVal wn_ano As Integer, ByVal wn_loja As Integer, ByVal userState As Object)
        ' Same once-only delegate creation as the other operations.
        If (Me.dsCR_vendas_loja_anoOperationCompleted Is Nothing) Then
            Me.dsCR_vendas_loja_anoOperationCompleted = AddressOf Me.OndsCR_vendas_loja_anoOperationCompleted
        End If
        ' Three values in signature order, followed by the cached delegate and the caller's state.
        Me.InvokeAsync("dsCR_vendas_loja_ano", New Object() {wn_registro, wn_ano, wn_loja}, Me.dsCR_vendas_loja_anoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for dsCR_vendas_loja_ano.
    ''' </summary>
    Private Sub OndsCR_vendas_loja_anoOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsCR_vendas_loja_anoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are carried through as received, with no translation on this
            ' side.
            RaiseEvent dsCR_vendas_loja_anoCompleted(Me, New dsCR_vendas_loja_anoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_vendas_lojaPA", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_vendas_lojaPA(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As System.Data.DataTable
        ' Only a registration number and a date range are sent; the returned table's columns are
        ' defined by the service.
        Dim results() As Object = Me.Invoke("dsCR_vendas_lojaPA", New Object() {wn_registro, wd_inicio, wd_final})
        ' The first array element is the deserialized return value.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCR_vendas_lojaPAAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date)
        ' Adds a Nothing userState, so this request cannot be told apart from other pending ones
        ' in the handler.
        Me.dsCR_vendas_lojaPAAsync(wn_registro, wd_inicio, wd_final, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCR_vendas_lojaPAAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal userState As Object)
        ' The first async call of dsCR_vendas_lojaPA creates the delegate; later calls find it
        ' already set.
        If (Me.dsCR_vendas_lojaPAOperationCompleted Is Nothing) Then
            Me.dsCR_vendas_lojaPAOperationCompleted = AddressOf Me.OndsCR_vendas_lojaPAOperationCompleted
        End If
        ' Nonblocking; the thread that called it goes on immediately.
        Me.InvokeAsync("dsCR_vendas_lojaPA", New Object() {wn_registro, wd_inicio, wd_final}, Me.dsCR_vendas_lojaPAOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handler for dsCR_vendas_lojaPA.
    ''' </summary>
    Private Sub OndsCR_vendas_lojaPAOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsCR_vendas_lojaPACompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A handler that needs the table reads it from the args object, after checking Error.
            RaiseEvent dsCR_vendas_lojaPACompleted(Me, New dsCR_vendas_lojaPACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCR_vendas_lojaTM", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCR_vendas_lojaTM(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As System.Data.DataTable
        ' Takes the same three arguments as dsCR_vendas_lojaPA but calls a different operation
        ' name.
        Dim results() As Object = Me.Invoke("dsCR_vendas_lojaTM", New Object() {wn_registro, wd_inicio, wd_final})
        ' Casts the single return value; Nothing passes through unchanged.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub dsCR_vendas_lojaTMAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date)
        ' Forwards with a Nothing userState.
        Me.dsCR_vendas_lojaTMAsync(wn_registro, wd_inicio, wd_final, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub dsCR_vendas_lojaTMAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal userState As Object)
        ' Once-only delegate caching for dsCR_vendas_lojaTM.
        If (Me.dsCR_vendas_lojaTMOperationCompleted Is Nothing) Then
            Me.dsCR_vendas_lojaTMOperationCompleted = AddressOf Me.OndsCR_vendas_lojaTMOperationCompleted
        End If
        ' The argument array mirrors the synchronous call exactly, so both paths send identical
        ' request bodies.
        Me.InvokeAsync("dsCR_vendas_lojaTM", New Object() {wn_registro, wd_inicio, wd_final}, Me.dsCR_vendas_lojaTMOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handler for dsCR_vendas_lojaTM.
    ''' </summary>
    Private Sub OndsCR_vendas_lojaTMOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsCR_vendas_lojaTMCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises dsCR_vendas_lojaTMCompleted with this proxy as sender.
            RaiseEvent dsCR_vendas_lojaTMCompleted(Me, New dsCR_vendas_lojaTMCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmConciliacao_carrega_detalhes_loja", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmConciliacao_carrega_detalhes_loja(ByVal wn_registro As Integer, ByVal wn_codarquivo As Integer, ByVal wn_codstatus As Integer) As System.Data.DataTable
        ' wn_codarquivo and wn_codstatus go at indices 1 and 2 of the request.
        Dim results() As Object = Me.Invoke("frmConciliacao_carrega_detalhes_loja", New Object() {wn_registro, wn_codarquivo, wn_codstatus})
        ' Returns the table built from the reply; an empty reply table has zero rows, not Nothing.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmConciliacao_carrega_detalhes_lojaAsync(ByVal wn_registro As Integer, ByVal wn_codarquivo As Integer, ByVal wn_codstatus As Integer)
        ' Adds a Nothing userState for callers that do not need to tell requests apart.
        Me.frmConciliacao_carrega_detalhes_lojaAsync(wn_registro, wn_codarquivo, wn_codstatus, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmConciliacao_carrega_detalhes_lojaAsync(ByVal wn_registro As Integer, ByVal wn_codarquivo As Integer, ByVal wn_codstatus As Integer, ByVal userState As Object)
        ' The delegate is created on first use and then reused.
        If (Me.frmConciliacao_carrega_detalhes_lojaOperationCompleted Is Nothing) Then
            Me.frmConciliacao_carrega_detalhes_lojaOperationCompleted = AddressOf Me.OnfrmConciliacao_carrega_detalhes_lojaOperationCompleted
        End If
        ' Sends the three values and returns at once; the result arrives through
        ' OnfrmConciliacao_carrega_detalhes_lojaOperationCompleted.
        Me.InvokeAsync("frmConciliacao_carrega_detalhes_loja", New Object() {wn_registro, wn_codarquivo, wn_codstatus}, Me.frmConciliacao_carrega_detalhes_lojaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for frmConciliacao_carrega_detalhes_loja.
    ''' </summary>
    Private Sub OnfrmConciliacao_carrega_detalhes_lojaOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmConciliacao_carrega_detalhes_lojaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards all four parts of the completion to subscribers.
            RaiseEvent frmConciliacao_carrega_detalhes_lojaCompleted(Me, New frmConciliacao_carrega_detalhes_lojaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmConciliacao_ApagarArquivo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmConciliacao_ApagarArquivo(ByVal wn_registro As Integer, ByVal wn_codigoarquivo As Integer) As System.Data.DataTable
        ' Even this two-argument operation returns a DataTable, which the caller receives through
        ' the same cast as the read operations.
        Dim results() As Object = Me.Invoke("frmConciliacao_ApagarArquivo", New Object() {wn_registro, wn_codigoarquivo})
        ' The cast covers whatever table the service sends back for this operation.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmConciliacao_ApagarArquivoAsync(ByVal wn_registro As Integer, ByVal wn_codigoarquivo As Integer)
        ' Short form; userState is Nothing.
        Me.frmConciliacao_ApagarArquivoAsync(wn_registro, wn_codigoarquivo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmConciliacao_ApagarArquivoAsync(ByVal wn_registro As Integer, ByVal wn_codigoarquivo As Integer, ByVal userState As Object)
        ' Once-only delegate setup for frmConciliacao_ApagarArquivo.
        If (Me.frmConciliacao_ApagarArquivoOperationCompleted Is Nothing) Then
            Me.frmConciliacao_ApagarArquivoOperationCompleted = AddressOf Me.OnfrmConciliacao_ApagarArquivoOperationCompleted
        End If
        ' Two values, wn_registro and wn_codigoarquivo, at indices 0 and 1.
        Me.InvokeAsync("frmConciliacao_ApagarArquivo", New Object() {wn_registro, wn_codigoarquivo}, Me.frmConciliacao_ApagarArquivoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for frmConciliacao_ApagarArquivo.
    ''' </summary>
    Private Sub OnfrmConciliacao_ApagarArquivoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmConciliacao_ApagarArquivoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' If no handler is attached when this runs, the service's reply for this request is
            ' not delivered anywhere.
            RaiseEvent frmConciliacao_ApagarArquivoCompleted(Me, New frmConciliacao_ApagarArquivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmConciliacao_RetirarConciliacao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmConciliacao_RetirarConciliacao(ByVal wn_registro As Integer, ByVal wn_codigoarquivo As Integer, ByVal wn_codigofinanceiro As Integer, ByVal wn_valor As Single) As System.Data.DataTable
        ' wn_valor is a Single, which keeps about seven significant digits. For example,
        ' 1234567.89 is held as 1234567.875 before it is serialized at index 3.
        Dim results() As Object = Me.Invoke("frmConciliacao_RetirarConciliacao", New Object() {wn_registro, wn_codigoarquivo, wn_codigofinanceiro, wn_valor})
        ' Returns the table the service sends back after processing the request.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmConciliacao_RetirarConciliacaoAsync(ByVal wn_registro As Integer, ByVal wn_codigoarquivo As Integer, ByVal wn_codigofinanceiro As Integer, ByVal wn_valor As Single)
        ' Passes the four values through and adds a Nothing userState.
        Me.frmConciliacao_RetirarConciliacaoAsync(wn_registro, wn_codigoarquivo, wn_codigofinanceiro, wn_valor, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmConciliacao_RetirarConciliacaoAsync(ByVal wn_registro As Integer, ByVal wn_codigoarquivo As Integer, ByVal wn_codigofinanceiro As Integer, ByVal wn_valor As Single, ByVal userState As Object)
        ' The delegate for frmConciliacao_RetirarConciliacao is created once and then reused.
        If (Me.frmConciliacao_RetirarConciliacaoOperationCompleted Is Nothing) Then
            Me.frmConciliacao_RetirarConciliacaoOperationCompleted = AddressOf Me.OnfrmConciliacao_RetirarConciliacaoOperationCompleted
        End If
        ' The same Single rounding applies on the async path, since wn_valor goes into the array
        ' unchanged.
        Me.InvokeAsync("frmConciliacao_RetirarConciliacao", New Object() {wn_registro, wn_codigoarquivo, wn_codigofinanceiro, wn_valor}, Me.frmConciliacao_RetirarConciliacaoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for frmConciliacao_RetirarConciliacao.
    ''' </summary>
    Private Sub OnfrmConciliacao_RetirarConciliacaoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmConciliacao_RetirarConciliacaoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers use UserState to match this completion with the request that started it.
            RaiseEvent frmConciliacao_RetirarConciliacaoCompleted(Me, New frmConciliacao_RetirarConciliacaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmConciliacaoBaixaAutomaticaComparar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmConciliacaoBaixaAutomaticaComparar(ByVal wn_registro As Integer, ByVal tbParcelas As System.Data.DataTable) As System.Data.DataTable
        ' tbParcelas at index 1 is serialized with its schema, so it needs a TableName set before
        ' the call.
        Dim results() As Object = Me.Invoke("frmConciliacaoBaixaAutomaticaComparar", New Object() {wn_registro, tbParcelas})
        ' The reply's first element is cast to the DataTable returned to the caller.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmConciliacaoBaixaAutomaticaCompararAsync(ByVal wn_registro As Integer, ByVal tbParcelas As System.Data.DataTable)
        ' Forwards both arguments with a Nothing userState.
        Me.frmConciliacaoBaixaAutomaticaCompararAsync(wn_registro, tbParcelas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmConciliacaoBaixaAutomaticaCompararAsync(ByVal wn_registro As Integer, ByVal tbParcelas As System.Data.DataTable, ByVal userState As Object)
        ' Caches the completion delegate for frmConciliacaoBaixaAutomaticaComparar on the first
        ' async call.
        If (Me.frmConciliacaoBaixaAutomaticaCompararOperationCompleted Is Nothing) Then
            Me.frmConciliacaoBaixaAutomaticaCompararOperationCompleted = AddressOf Me.OnfrmConciliacaoBaixaAutomaticaCompararOperationCompleted
        End If
        ' Queues the request with tbParcelas and returns; the stored delegate receives the
        ' outcome.
        Me.InvokeAsync("frmConciliacaoBaixaAutomaticaComparar", New Object() {wn_registro, tbParcelas}, Me.frmConciliacaoBaixaAutomaticaCompararOperationCompleted, userState)
    End Sub
    
End Class
