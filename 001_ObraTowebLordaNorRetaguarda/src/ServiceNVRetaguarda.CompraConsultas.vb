' Calls operations of a remote SOAP web service from the client and hands back each reply as a
' DataTable or DataSet built from the response XML. Most operations come as a set of three parts.
' A blocking function passes the operation name and an argument array to the inherited Invoke. A
' pair of Async overloads starts the same request through InvokeAsync. A private completion
' handler turns the framework's InvokeCompletedEventArgs into a typed Completed event. The
' asynchronous path relies on per-operation callback fields on the instance, filled on first use,
' and on event backing fields that each handler checks before raising. A caller must subscribe to
' the matching Completed event before the reply arrives, because the handler raises nothing when
' no one is listening.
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
    ''' Completion callback for the transferir_caixa asynchronous call. InvokeAsync runs it through
    ''' an AsyncOperation once the request ends, whether it succeeded, failed or was cancelled. The
    ''' event-based pattern posts it to the calling thread's synchronization context, so a call
    ''' started from a UI thread raises the event on that thread.
    ''' </summary>
    Private Sub Ontransferir_caixaOperationCompleted(ByVal arg As Object)
        ' For each event, VB keeps the subscriber list in a hidden field named after the event
        ' plus "Event". If that field is Nothing, no handler is attached. The args object is then
        ' never built, and the outcome of the call, including any error, is dropped without
        ' notice.
        If (Not (Me.transferir_caixaCompletedEvent) Is Nothing) Then
            ' Only the delegate wired up by InvokeAsync supplies this type. Calling the handler
            ' with anything else makes CType throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four values are passed on unchanged. Error is non-Nothing when the call failed,
            ' and UserState is the object the caller gave to the Async overload, which lets a
            ' handler tell overlapping calls apart.
            RaiseEvent transferir_caixaCompleted(Me, New transferir_caixaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The first argument becomes the SOAPAction header. Literal use with the Wrapped style puts
    ''' each parameter in its own child element, named exactly like the VB parameter, inside an
    ''' element named after the operation in the request namespace. Renaming a parameter or changing
    ''' a namespace here therefore changes the XML the server receives, even though the code still
    ''' compiles.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCaixa_CancelarVenda", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCaixa_CancelarVenda(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_chaveretaguarda As Integer) As System.Data.DataTable
        ' Invoke finds this method's SOAP metadata by the string name, so the string must match
        ' the function's own name. The array must list the arguments in declaration order. The
        ' thread blocks until the reply arrives. A server fault surfaces as SoapException and a
        ' transport failure as WebException. For example, dsCaixa_CancelarVenda(10, 3, 7) sends
        ' {10, 3, 7} as three child elements in that order.
        Dim results() As Object = Me.Invoke("dsCaixa_CancelarVenda", New Object() {wn_registro, wn_codigoloja, wn_chaveretaguarda})
        ' results(0) holds the deserialized return value, and no out parameters follow it here. If
        ' the reply has no content, CType of Nothing yields Nothing, so callers should test the
        ' result before reading its Rows. A reply of a different type raises InvalidCastException.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as userState. The completed event then carries no
    ''' marker to tell this call apart from other pending calls of the same operation.
    ''' </summary>
    Public Overloads Sub dsCaixa_CancelarVendaAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_chaveretaguarda As Integer)
        Me.dsCaixa_CancelarVendaAsync(wn_registro, wn_codigoloja, wn_chaveretaguarda, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the request and returns without waiting. The result arrives only through
    ''' dsCaixa_CancelarVendaCompleted.
    ''' </summary>
    Public Overloads Sub dsCaixa_CancelarVendaAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_chaveretaguarda As Integer, ByVal userState As Object)
        ' The callback delegate is created on the first asynchronous call and then reused by every
        ' later call of this operation on this instance.
        If (Me.dsCaixa_CancelarVendaOperationCompleted Is Nothing) Then
            Me.dsCaixa_CancelarVendaOperationCompleted = AddressOf Me.OndsCaixa_CancelarVendaOperationCompleted
        End If
        ' The name and argument-order rules of the blocking version apply here too. userState is
        ' also the key that CancelAsync(userState) uses to cancel this particular pending call.
        Me.InvokeAsync("dsCaixa_CancelarVenda", New Object() {wn_registro, wn_codigoloja, wn_chaveretaguarda}, Me.dsCaixa_CancelarVendaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the framework's generic completion data into the typed args for
    ''' dsCaixa_CancelarVendaCompleted. The args are built only when a subscriber is attached.
    ''' </summary>
    Private Sub OndsCaixa_CancelarVendaOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsCaixa_CancelarVendaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsCaixa_CancelarVendaCompleted(Me, New dsCaixa_CancelarVendaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The operation name here must match the name string passed to Invoke below, and the response
    ''' namespace must match for XmlSerializer to read the reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCaixa_operacoes_venda_pagamento", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCaixa_operacoes_venda_pagamento(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_lojainicio As Integer) As System.Data.DataTable
        ' The two Date arguments are serialized as full xs:dateTime values. Any time of day, such
        ' as one taken from Now, goes to the server as well. How the server treats that time part
        ' is not decided by this code.
        Dim results() As Object = Me.Invoke("dsCaixa_operacoes_venda_pagamento", New Object() {wn_registro, wd_inicio, wd_final, wn_lojainicio})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards to the five-argument overload with no userState.
    ''' </summary>
    Public Overloads Sub dsCaixa_operacoes_venda_pagamentoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_lojainicio As Integer)
        Me.dsCaixa_operacoes_venda_pagamentoAsync(wn_registro, wd_inicio, wd_final, wn_lojainicio, Nothing)
    End Sub
    
    ''' <summary>
    ''' The four request values follow the same order as the blocking call, with userState added
    ''' last. userState is not sent to the server.
    ''' </summary>
    Public Overloads Sub dsCaixa_operacoes_venda_pagamentoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_lojainicio As Integer, ByVal userState As Object)
        If (Me.dsCaixa_operacoes_venda_pagamentoOperationCompleted Is Nothing) Then
            Me.dsCaixa_operacoes_venda_pagamentoOperationCompleted = AddressOf Me.OndsCaixa_operacoes_venda_pagamentoOperationCompleted
        End If
        ' Same argument array as the synchronous call. Completion is reported through
        ' OndsCaixa_operacoes_venda_pagamentoOperationCompleted.
        Me.InvokeAsync("dsCaixa_operacoes_venda_pagamento", New Object() {wn_registro, wd_inicio, wd_final, wn_lojainicio}, Me.dsCaixa_operacoes_venda_pagamentoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' If nothing has subscribed to dsCaixa_operacoes_venda_pagamentoCompleted, the finished result
    ''' is discarded.
    ''' </summary>
    Private Sub OndsCaixa_operacoes_venda_pagamentoOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsCaixa_operacoes_venda_pagamentoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsCaixa_operacoes_venda_pagamentoCompleted(Me, New dsCaixa_operacoes_venda_pagamentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCompra_pedcompra_recebecabec_pedcompra", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCompra_pedcompra_recebecabec_pedcompra(ByVal wn_registro As Integer, ByVal wn_cod_pedcompra As Integer) As System.Data.DataTable
        ' A two-element array. For example, (4, 250) sends 4 and then 250. Swapping the two
        ' Integer arguments still compiles and silently requests different data.
        Dim results() As Object = Me.Invoke("dsCompra_pedcompra_recebecabec_pedcompra", New Object() {wn_registro, wn_cod_pedcompra})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Passes Nothing for userState, so handlers cannot tell concurrent calls apart by UserState.
    ''' </summary>
    Public Overloads Sub dsCompra_pedcompra_recebecabec_pedcompraAsync(ByVal wn_registro As Integer, ByVal wn_cod_pedcompra As Integer)
        Me.dsCompra_pedcompra_recebecabec_pedcompraAsync(wn_registro, wn_cod_pedcompra, Nothing)
    End Sub
    
    ''' <summary>
    ''' The callback field is filled only once, so each call after the first reuses the same
    ''' delegate.
    ''' </summary>
    Public Overloads Sub dsCompra_pedcompra_recebecabec_pedcompraAsync(ByVal wn_registro As Integer, ByVal wn_cod_pedcompra As Integer, ByVal userState As Object)
        If (Me.dsCompra_pedcompra_recebecabec_pedcompraOperationCompleted Is Nothing) Then
            Me.dsCompra_pedcompra_recebecabec_pedcompraOperationCompleted = AddressOf Me.OndsCompra_pedcompra_recebecabec_pedcompraOperationCompleted
        End If
        ' Starts the request and returns at once. The DataTable reaches the caller only through
        ' the Completed event's args.
        Me.InvokeAsync("dsCompra_pedcompra_recebecabec_pedcompra", New Object() {wn_registro, wn_cod_pedcompra}, Me.dsCompra_pedcompra_recebecabec_pedcompraOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards Error and Cancelled as well, so subscribers must check them before using the
    ''' result.
    ''' </summary>
    Private Sub OndsCompra_pedcompra_recebecabec_pedcompraOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsCompra_pedcompra_recebecabec_pedcompraCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsCompra_pedcompra_recebecabec_pedcompraCompleted(Me, New dsCompra_pedcompra_recebecabec_pedcompraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCompra_pedcompra_consulta_filtros_novo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCompra_pedcompra_consulta_filtros_novo(ByVal wn_registro As Integer, ByVal wn_codfornecedor1 As Integer, ByVal wn_codfornecedor2 As Integer, ByVal wn_tipodata As Integer, ByVal wd_data1 As Date, ByVal wd_data2 As Date, ByVal wn_codigomodelo As Integer, ByVal wn_codloja As Integer) As System.Data.DataTable
        ' Eight positional values, six of them Integer. Because the array is matched by position,
        ' swapping two Integer values compiles without complaint but queries other data. Keep the
        ' array order identical to the parameter list whenever a parameter is added or moved.
        Dim results() As Object = Me.Invoke("dsCompra_pedcompra_consulta_filtros_novo", New Object() {wn_registro, wn_codfornecedor1, wn_codfornecedor2, wn_tipodata, wd_data1, wd_data2, wn_codigomodelo, wn_codloja})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards all eight values unchanged and adds Nothing as userState.
    ''' </summary>
    Public Overloads Sub dsCompra_pedcompra_consulta_filtros_novoAsync(ByVal wn_registro As Integer, ByVal wn_codfornecedor1 As Integer, ByVal wn_codfornecedor2 As Integer, ByVal wn_tipodata As Integer, ByVal wd_data1 As Date, ByVal wd_data2 As Date, ByVal wn_codigomodelo As Integer, ByVal wn_codloja As Integer)
        Me.dsCompra_pedcompra_consulta_filtros_novoAsync(wn_registro, wn_codfornecedor1, wn_codfornecedor2, wn_tipodata, wd_data1, wd_data2, wn_codigomodelo, wn_codloja, Nothing)
    End Sub
    
    ''' <summary>
    ''' Each of the eight values must appear in the same position as in the blocking call's array.
    ''' </summary>
    Public Overloads Sub dsCompra_pedcompra_consulta_filtros_novoAsync(ByVal wn_registro As Integer, ByVal wn_codfornecedor1 As Integer, ByVal wn_codfornecedor2 As Integer, ByVal wn_tipodata As Integer, ByVal wd_data1 As Date, ByVal wd_data2 As Date, ByVal wn_codigomodelo As Integer, ByVal wn_codloja As Integer, ByVal userState As Object)
        If (Me.dsCompra_pedcompra_consulta_filtros_novoOperationCompleted Is Nothing) Then
            Me.dsCompra_pedcompra_consulta_filtros_novoOperationCompleted = AddressOf Me.OndsCompra_pedcompra_consulta_filtros_novoOperationCompleted
        End If
        ' Any change to this array must be mirrored in the synchronous function above, since both
        ' send the same wrapped element.
        Me.InvokeAsync("dsCompra_pedcompra_consulta_filtros_novo", New Object() {wn_registro, wn_codfornecedor1, wn_codfornecedor2, wn_tipodata, wd_data1, wd_data2, wn_codigomodelo, wn_codloja}, Me.dsCompra_pedcompra_consulta_filtros_novoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds the typed args only when a subscriber exists, then raises the event.
    ''' </summary>
    Private Sub OndsCompra_pedcompra_consulta_filtros_novoOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsCompra_pedcompra_consulta_filtros_novoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsCompra_pedcompra_consulta_filtros_novoCompleted(Me, New dsCompra_pedcompra_consulta_filtros_novoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsCompra_Atualizar_Valor_Recebido", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsCompra_Atualizar_Valor_Recebido(ByVal wn_registro As Integer, ByVal tbListaPedidos As System.Data.DataTable) As System.Data.DataTable
        ' tbListaPedidos is serialized into the request with its schema and rows. XmlSerializer
        ' needs a DataTable with a non-empty TableName and throws InvalidOperationException
        ' otherwise. The returned table is a new object deserialized from the reply, so any
        ' changes the server makes never appear in tbListaPedidos itself.
        Dim results() As Object = Me.Invoke("dsCompra_Atualizar_Valor_Recebido", New Object() {wn_registro, tbListaPedidos})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Passes the same table and adds Nothing as userState.
    ''' </summary>
    Public Overloads Sub dsCompra_Atualizar_Valor_RecebidoAsync(ByVal wn_registro As Integer, ByVal tbListaPedidos As System.Data.DataTable)
        Me.dsCompra_Atualizar_Valor_RecebidoAsync(wn_registro, tbListaPedidos, Nothing)
    End Sub
    
    Public Overloads Sub dsCompra_Atualizar_Valor_RecebidoAsync(ByVal wn_registro As Integer, ByVal tbListaPedidos As System.Data.DataTable, ByVal userState As Object)
        If (Me.dsCompra_Atualizar_Valor_RecebidoOperationCompleted Is Nothing) Then
            Me.dsCompra_Atualizar_Valor_RecebidoOperationCompleted = AddressOf Me.OndsCompra_Atualizar_Valor_RecebidoOperationCompleted
        End If
        ' The table travels as an element of the argument array, just as in the blocking call, and
        ' the same TableName requirement applies.
        Me.InvokeAsync("dsCompra_Atualizar_Valor_Recebido", New Object() {wn_registro, tbListaPedidos}, Me.dsCompra_Atualizar_Valor_RecebidoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The reply DataTable reaches subscribers through the Results array wrapped in the typed args.
    ''' </summary>
    Private Sub OndsCompra_Atualizar_Valor_RecebidoOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsCompra_Atualizar_Valor_RecebidoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsCompra_Atualizar_Valor_RecebidoCompleted(Me, New dsCompra_Atualizar_Valor_RecebidoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsConsultas_Evrovia", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsConsultas_Evrovia(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wd_iniciocompara As Date, ByVal wd_finalcompara As Date, ByVal tbLojas As System.Data.DataTable) As System.Data.DataSet
        ' The reply is cast to DataSet rather than DataTable. If the server's declared return type
        ' changes, this cast throws. The call sends two Date ranges and the tbLojas table, which
        ' must have a TableName to be serialized.
        Dim results() As Object = Me.Invoke("dsConsultas_Evrovia", New Object() {wn_registro, wd_inicio, wd_final, wd_iniciocompara, wd_finalcompara, tbLojas})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards all six arguments and adds Nothing as userState.
    ''' </summary>
    Public Overloads Sub dsConsultas_EvroviaAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wd_iniciocompara As Date, ByVal wd_finalcompara As Date, ByVal tbLojas As System.Data.DataTable)
        Me.dsConsultas_EvroviaAsync(wn_registro, wd_inicio, wd_final, wd_iniciocompara, wd_finalcompara, tbLojas, Nothing)
    End Sub
    
    Public Overloads Sub dsConsultas_EvroviaAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wd_iniciocompara As Date, ByVal wd_finalcompara As Date, ByVal tbLojas As System.Data.DataTable, ByVal userState As Object)
        If (Me.dsConsultas_EvroviaOperationCompleted Is Nothing) Then
            Me.dsConsultas_EvroviaOperationCompleted = AddressOf Me.OndsConsultas_EvroviaOperationCompleted
        End If
        ' The argument order matches the blocking call, with the two date pairs in sequence before
        ' tbLojas.
        Me.InvokeAsync("dsConsultas_Evrovia", New Object() {wn_registro, wd_inicio, wd_final, wd_iniciocompara, wd_finalcompara, tbLojas}, Me.dsConsultas_EvroviaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises dsConsultas_EvroviaCompleted, whose args carry a DataSet, only when a handler is
    ''' attached.
    ''' </summary>
    Private Sub OndsConsultas_EvroviaOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsConsultas_EvroviaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsConsultas_EvroviaCompleted(Me, New dsConsultas_EvroviaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsConsultas_EvroviaGrupo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsConsultas_EvroviaGrupo(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wd_iniciocompara As Date, ByVal wd_finalcompara As Date, ByVal tbLojas As System.Data.DataTable) As System.Data.DataSet
        ' Has the same parameters and return type as dsConsultas_Evrovia. Only the operation name
        ' and action URI differ, so calling the wrong one of the two compiles cleanly.
        Dim results() As Object = Me.Invoke("dsConsultas_EvroviaGrupo", New Object() {wn_registro, wd_inicio, wd_final, wd_iniciocompara, wd_finalcompara, tbLojas})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Adds Nothing as userState and delegates to the full overload.
    ''' </summary>
    Public Overloads Sub dsConsultas_EvroviaGrupoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wd_iniciocompara As Date, ByVal wd_finalcompara As Date, ByVal tbLojas As System.Data.DataTable)
        Me.dsConsultas_EvroviaGrupoAsync(wn_registro, wd_inicio, wd_final, wd_iniciocompara, wd_finalcompara, tbLojas, Nothing)
    End Sub
    
    Public Overloads Sub dsConsultas_EvroviaGrupoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wd_iniciocompara As Date, ByVal wd_finalcompara As Date, ByVal tbLojas As System.Data.DataTable, ByVal userState As Object)
        If (Me.dsConsultas_EvroviaGrupoOperationCompleted Is Nothing) Then
            Me.dsConsultas_EvroviaGrupoOperationCompleted = AddressOf Me.OndsConsultas_EvroviaGrupoOperationCompleted
        End If
        ' Sends the same argument layout as dsConsultas_Evrovia but under this operation's name.
        Me.InvokeAsync("dsConsultas_EvroviaGrupo", New Object() {wn_registro, wd_inicio, wd_final, wd_iniciocompara, wd_finalcompara, tbLojas}, Me.dsConsultas_EvroviaGrupoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Typed completion for the DataSet variant of this query.
    ''' </summary>
    Private Sub OndsConsultas_EvroviaGrupoOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsConsultas_EvroviaGrupoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsConsultas_EvroviaGrupoCompleted(Me, New dsConsultas_EvroviaGrupoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsConsultas_TitulosCC", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsConsultas_TitulosCC(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal tbDatas As System.Data.DataTable) As System.Data.DataSet
        ' tbDatas is sent alongside the two dates, and the same TableName rule applies. The result
        ' is read as a DataSet.
        Dim results() As Object = Me.Invoke("dsConsultas_TitulosCC", New Object() {wn_registro, wd_inicio, wd_final, tbDatas})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub dsConsultas_TitulosCCAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal tbDatas As System.Data.DataTable)
        Me.dsConsultas_TitulosCCAsync(wn_registro, wd_inicio, wd_final, tbDatas, Nothing)
    End Sub
    
    Public Overloads Sub dsConsultas_TitulosCCAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal tbDatas As System.Data.DataTable, ByVal userState As Object)
        If (Me.dsConsultas_TitulosCCOperationCompleted Is Nothing) Then
            Me.dsConsultas_TitulosCCOperationCompleted = AddressOf Me.OndsConsultas_TitulosCCOperationCompleted
        End If
        ' Uses the lazily created dsConsultas_TitulosCCOperationCompleted callback and returns
        ' immediately.
        Me.InvokeAsync("dsConsultas_TitulosCC", New Object() {wn_registro, wd_inicio, wd_final, tbDatas}, Me.dsConsultas_TitulosCCOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Unpacks InvokeCompletedEventArgs for dsConsultas_TitulosCCCompleted.
    ''' </summary>
    Private Sub OndsConsultas_TitulosCCOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsConsultas_TitulosCCCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsConsultas_TitulosCCCompleted(Me, New dsConsultas_TitulosCCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsConsulta_saldos_contas_correntes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsConsulta_saldos_contas_correntes(ByVal wn_registro As Integer) As System.Data.DataTable
        ' Even a single argument must go inside an Object array, because Invoke always takes an
        ' array. The reply is read as a DataTable.
        Dim results() As Object = Me.Invoke("dsConsulta_saldos_contas_correntes", New Object() {wn_registro})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub dsConsulta_saldos_contas_correntesAsync(ByVal wn_registro As Integer)
        Me.dsConsulta_saldos_contas_correntesAsync(wn_registro, Nothing)
    End Sub
    
    Public Overloads Sub dsConsulta_saldos_contas_correntesAsync(ByVal wn_registro As Integer, ByVal userState As Object)
        If (Me.dsConsulta_saldos_contas_correntesOperationCompleted Is Nothing) Then
            Me.dsConsulta_saldos_contas_correntesOperationCompleted = AddressOf Me.OndsConsulta_saldos_contas_correntesOperationCompleted
        End If
        ' A one-element array, matching the synchronous call.
        Me.InvokeAsync("dsConsulta_saldos_contas_correntes", New Object() {wn_registro}, Me.dsConsulta_saldos_contas_correntesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' If no handler is attached, the result of this call is not kept anywhere.
    ''' </summary>
    Private Sub OndsConsulta_saldos_contas_correntesOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsConsulta_saldos_contas_correntesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsConsulta_saldos_contas_correntesCompleted(Me, New dsConsulta_saldos_contas_correntesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsConsultas_Garroria", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsConsultas_Garroria(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As System.Data.DataSet
        ' Sends three values: the Integer first, then the two Date values. The reply is read as a
        ' DataSet.
        Dim results() As Object = Me.Invoke("dsConsultas_Garroria", New Object() {wn_registro, wd_inicio, wd_final})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards the three values with Nothing as userState.
    ''' </summary>
    Public Overloads Sub dsConsultas_GarroriaAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date)
        Me.dsConsultas_GarroriaAsync(wn_registro, wd_inicio, wd_final, Nothing)
    End Sub
    
    Public Overloads Sub dsConsultas_GarroriaAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal userState As Object)
        If (Me.dsConsultas_GarroriaOperationCompleted Is Nothing) Then
            Me.dsConsultas_GarroriaOperationCompleted = AddressOf Me.OndsConsultas_GarroriaOperationCompleted
        End If
        ' The order and count of values must stay the same as in the blocking function.
        Me.InvokeAsync("dsConsultas_Garroria", New Object() {wn_registro, wd_inicio, wd_final}, Me.dsConsultas_GarroriaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds dsConsultas_GarroriaCompletedEventArgs from the generic completion data.
    ''' </summary>
    Private Sub OndsConsultas_GarroriaOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsConsultas_GarroriaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsConsultas_GarroriaCompleted(Me, New dsConsultas_GarroriaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsConsultas_Open", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsConsultas_Open(ByVal wn_registro As Integer, ByVal wd_data As Date, ByVal wn_loja As Integer, ByVal tbLojas As System.Data.DataTable) As System.Data.DataSet
        ' Takes a single Date, not a range, followed by an Integer and the tbLojas DataTable.
        ' Sending a table without a TableName fails before the request is made.
        Dim results() As Object = Me.Invoke("dsConsultas_Open", New Object() {wn_registro, wd_data, wn_loja, tbLojas})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub dsConsultas_OpenAsync(ByVal wn_registro As Integer, ByVal wd_data As Date, ByVal wn_loja As Integer, ByVal tbLojas As System.Data.DataTable)
        Me.dsConsultas_OpenAsync(wn_registro, wd_data, wn_loja, tbLojas, Nothing)
    End Sub
    
    Public Overloads Sub dsConsultas_OpenAsync(ByVal wn_registro As Integer, ByVal wd_data As Date, ByVal wn_loja As Integer, ByVal tbLojas As System.Data.DataTable, ByVal userState As Object)
        If (Me.dsConsultas_OpenOperationCompleted Is Nothing) Then
            Me.dsConsultas_OpenOperationCompleted = AddressOf Me.OndsConsultas_OpenOperationCompleted
        End If
        ' The same four-value array as the blocking call, dispatched through InvokeAsync.
        Me.InvokeAsync("dsConsultas_Open", New Object() {wn_registro, wd_data, wn_loja, tbLojas}, Me.dsConsultas_OpenOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises dsConsultas_OpenCompleted with the DataSet reply wrapped in the typed args.
    ''' </summary>
    Private Sub OndsConsultas_OpenOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsConsultas_OpenCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsConsultas_OpenCompleted(Me, New dsConsultas_OpenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsEntradasSaidasCC_Detalhado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsEntradasSaidasCC_Detalhado(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codconta As Integer) As System.Data.DataTable
        ' The trailing Integer follows the two Date values. The reply is cast to DataTable, unlike
        ' the DataSet-returning queries next to it.
        Dim results() As Object = Me.Invoke("dsEntradasSaidasCC_Detalhado", New Object() {wn_registro, wd_inicio, wd_final, wn_codconta})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub dsEntradasSaidasCC_DetalhadoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codconta As Integer)
        Me.dsEntradasSaidasCC_DetalhadoAsync(wn_registro, wd_inicio, wd_final, wn_codconta, Nothing)
    End Sub
    
    Public Overloads Sub dsEntradasSaidasCC_DetalhadoAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codconta As Integer, ByVal userState As Object)
        If (Me.dsEntradasSaidasCC_DetalhadoOperationCompleted Is Nothing) Then
            Me.dsEntradasSaidasCC_DetalhadoOperationCompleted = AddressOf Me.OndsEntradasSaidasCC_DetalhadoOperationCompleted
        End If
        ' Same order as the synchronous call: registro, both dates, then wn_codconta.
        Me.InvokeAsync("dsEntradasSaidasCC_Detalhado", New Object() {wn_registro, wd_inicio, wd_final, wn_codconta}, Me.dsEntradasSaidasCC_DetalhadoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Typed completion for the DataTable returned by this query.
    ''' </summary>
    Private Sub OndsEntradasSaidasCC_DetalhadoOperationCompleted(ByVal arg As Object)
        If (Not (Me.dsEntradasSaidasCC_DetalhadoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dsEntradasSaidasCC_DetalhadoCompleted(Me, New dsEntradasSaidasCC_DetalhadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dsConsultas_ExtratoProduto", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dsConsultas_ExtratoProduto(ByVal wn_registro As Integer, ByVal wn_codmodelo As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As System.Data.DataSet
        ' Here the Integer wn_codmodelo comes before the date range, unlike the other date-range
        ' queries. Each array must follow its own function's parameter order, not a pattern copied
        ' from a neighbouring function.
        Dim results() As Object = Me.Invoke("dsConsultas_ExtratoProduto", New Object() {wn_registro, wn_codmodelo, wd_inicio, wd_final})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Convenience overload for the asynchronous call of this query.
    ''' </summary>
    Public Overloads Sub dsConsultas_ExtratoProdutoAsync(ByVal wn_registro As Integer, ByVal wn_codmodelo As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date)
        ' Forwards the four request values in declaration order and passes Nothing as userState.
        Me.dsConsultas_ExtratoProdutoAsync(wn_registro, wn_codmodelo, wd_inicio, wd_final, Nothing)
    End Sub
    
End Class
