' Calls operations of a remote SOAP web service, mostly sending and receiving DataTables, through
' the base client protocol. Operations share one pattern: a synchronous function passes its
' arguments, in declared order, to Invoke and casts the first returned element. A short Async
' overload forwards with a Nothing user state. The full Async overload creates a completion
' delegate once, keeps it in a per-operation field and passes it to InvokeAsync. A private handler
' then wraps the InvokeCompletedEventArgs in a typed argument object and raises the matching
' Completed event.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class ServiceNVRetaguarda
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub frmFuncionaroPD_ExcluirAsync(ByVal wn_registro As Integer, ByVal wn_chave As Integer, ByVal userState As Object)
        ' The callback field is filled on first use and then reused by every later call of this
        ' operation, so one delegate serves them all. InvokeAsync takes a SendOrPostCallback,
        ' which the handler below matches by accepting a single Object.
        If (Me.frmFuncionaroPD_ExcluirOperationCompleted Is Nothing) Then
            Me.frmFuncionaroPD_ExcluirOperationCompleted = AddressOf Me.OnfrmFuncionaroPD_ExcluirOperationCompleted
        End If
        ' The operation name must match a method on this class that carries the SOAP method
        ' attribute, because the base class reads the call's metadata from that method by name.
        ' The array order must follow that method's parameters. userState comes back as UserState
        ' in the Completed event and can be passed to CancelAsync to cancel this call.
        Me.InvokeAsync("frmFuncionaroPD_Excluir", New Object() {wn_registro, wn_chave}, Me.frmFuncionaroPD_ExcluirOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the SOAP call ends. It is dispatched through the synchronization context captured
    ''' when InvokeAsync was called, so a caller that started on a UI thread receives the event on
    ''' that thread.
    ''' </summary>
    Private Sub OnfrmFuncionaroPD_ExcluirOperationCompleted(ByVal arg As Object)
        ' The Event suffix names the event's implicit delegate field, which is Nothing while no
        ' handler is attached. In that case the result, including any error, is dropped silently.
        ' Not binds more loosely than Is, so this reads as Not (field Is Nothing).
        If (Not (Me.frmFuncionaroPD_ExcluirCompletedEvent) Is Nothing) Then
            ' The base class passes the completion data as Object. For calls started through the
            ' overload above, it is always an InvokeCompletedEventArgs, so this cast holds.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are copied alongside Results, so subscribers should
            ' check Error and Cancelled before reading the result.
            RaiseEvent frmFuncionaroPD_ExcluirCompleted(Me, New frmFuncionaroPD_ExcluirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFornecedorMarcas_Salvar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFornecedorMarcas_Salvar(ByVal wn_registro As Integer, ByVal wn_codigofornecedor As Integer, ByVal tbMarcas As System.Data.DataTable) As System.Data.DataTable
        ' Invoke serializes the arguments inside a request element named after the operation,
        ' sends them with the SOAPAction from the attribute and blocks until the reply arrives. A
        ' SOAP fault surfaces here as a thrown exception, not as a return value. In wrapped
        ' literal style each parameter name becomes an XML element name, so renaming a parameter
        ' changes what the server receives.
        Dim results() As Object = Me.Invoke("frmFornecedorMarcas_Salvar", New Object() {wn_registro, wn_codigofornecedor, tbMarcas})
        ' The operation's return value is the first element of the reply array. If the reply
        ' carries no table, results(0) is Nothing, and so is the value returned to the caller.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmFornecedorMarcas_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_codigofornecedor As Integer, ByVal tbMarcas As System.Data.DataTable)
        ' Forwarding Nothing as user state means overlapping calls of this operation cannot be
        ' told apart in the Completed event. Use the four-argument overload when that matters.
        Me.frmFornecedorMarcas_SalvarAsync(wn_registro, wn_codigofornecedor, tbMarcas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmFornecedorMarcas_SalvarAsync(ByVal wn_registro As Integer, ByVal wn_codigofornecedor As Integer, ByVal tbMarcas As System.Data.DataTable, ByVal userState As Object)
        ' This is the same lazy set-up as the other operations. The delegate field belongs to this
        ' operation alone, so each operation raises only its own event.
        If (Me.frmFornecedorMarcas_SalvarOperationCompleted Is Nothing) Then
            Me.frmFornecedorMarcas_SalvarOperationCompleted = AddressOf Me.OnfrmFornecedorMarcas_SalvarOperationCompleted
        End If
        ' tbMarcas travels as a serialized DataTable with its schema. DataTable will not write a
        ' schema while its TableName is unset, so an unnamed table fails during serialization.
        Me.InvokeAsync("frmFornecedorMarcas_Salvar", New Object() {wn_registro, wn_codigofornecedor, tbMarcas}, Me.frmFornecedorMarcas_SalvarOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmFornecedorMarcas_SalvarOperationCompleted(ByVal arg As Object)
        ' With no subscriber attached, the reply from the save is discarded.
        If (Not (Me.frmFornecedorMarcas_SalvarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmFornecedorMarcas_SalvarCompleted(Me, New frmFornecedorMarcas_SalvarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmFornecedorManutencao_SalvarNovo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmFornecedorManutencao_SalvarNovo(ByVal wn_registro As Integer, ByVal wn_codigofornecedor As Integer, ByVal tbFornecedor As System.Data.DataTable, ByVal tbEndereco As System.Data.DataTable, ByVal tbFone As System.Data.DataTable, ByVal tbEmail As System.Data.DataTable) As System.Data.DataTable
        ' Six values are sent in the declared order: two integers, then four tables. Each table
        ' parameter is serialized separately, so every table needs its own TableName, even one
        ' with no rows.
        Dim results() As Object = Me.Invoke("frmFornecedorManutencao_SalvarNovo", New Object() {wn_registro, wn_codigofornecedor, tbFornecedor, tbEndereco, tbFone, tbEmail})
        ' The cast expects the reply element to hold a DataTable. The serializer builds that type
        ' from this method's declared return type, so the two stay consistent as long as the
        ' server returns a table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmFornecedorManutencao_SalvarNovoAsync(ByVal wn_registro As Integer, ByVal wn_codigofornecedor As Integer, ByVal tbFornecedor As System.Data.DataTable, ByVal tbEndereco As System.Data.DataTable, ByVal tbFone As System.Data.DataTable, ByVal tbEmail As System.Data.DataTable)
        ' Adds Nothing as the seventh argument so that both overloads share one implementation.
        Me.frmFornecedorManutencao_SalvarNovoAsync(wn_registro, wn_codigofornecedor, tbFornecedor, tbEndereco, tbFone, tbEmail, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmFornecedorManutencao_SalvarNovoAsync(ByVal wn_registro As Integer, ByVal wn_codigofornecedor As Integer, ByVal tbFornecedor As System.Data.DataTable, ByVal tbEndereco As System.Data.DataTable, ByVal tbFone As System.Data.DataTable, ByVal tbEmail As System.Data.DataTable, ByVal userState As Object)
        ' Only the first asynchronous call assigns the field. Later calls reuse the stored
        ' handler, so replacing the handler method takes effect for every call.
        If (Me.frmFornecedorManutencao_SalvarNovoOperationCompleted Is Nothing) Then
            Me.frmFornecedorManutencao_SalvarNovoOperationCompleted = AddressOf Me.OnfrmFornecedorManutencao_SalvarNovoOperationCompleted
        End If
        ' The array must list the same six values as the synchronous call and in the same order. A
        ' mismatch sends elements the server does not expect, and the problem only appears when
        ' the request is processed.
        Me.InvokeAsync("frmFornecedorManutencao_SalvarNovo", New Object() {wn_registro, wn_codigofornecedor, tbFornecedor, tbEndereco, tbFone, tbEmail}, Me.frmFornecedorManutencao_SalvarNovoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmFornecedorManutencao_SalvarNovoOperationCompleted(ByVal arg As Object)
        ' Handlers attached after the call began still receive this event, because the check
        ' happens at completion time rather than at call time.
        If (Not (Me.frmFornecedorManutencao_SalvarNovoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmFornecedorManutencao_SalvarNovoCompleted(Me, New frmFornecedorManutencao_SalvarNovoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmCarregarLote_LerProdutos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmCarregarLote_LerProdutos(ByVal wn_registro As Integer, ByVal tbCodigosLeitura As System.Data.DataTable, ByVal wn_sistemaanterior As Integer) As System.Data.DataTable
        ' The table is placed between the two integers here. Because the wrapped request is an
        ' ordered element sequence, this position must stay in step with the parameter list above.
        Dim results() As Object = Me.Invoke("frmCarregarLote_LerProdutos", New Object() {wn_registro, tbCodigosLeitura, wn_sistemaanterior})
        ' A Nothing reply yields Nothing, so callers reading rows from the result must test for it
        ' first.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmCarregarLote_LerProdutosAsync(ByVal wn_registro As Integer, ByVal tbCodigosLeitura As System.Data.DataTable, ByVal wn_sistemaanterior As Integer)
        ' Supplies Nothing as user state. That value is also what a later CancelAsync would have
        ' to match, so a call started this way is hard to single out for cancellation.
        Me.frmCarregarLote_LerProdutosAsync(wn_registro, tbCodigosLeitura, wn_sistemaanterior, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmCarregarLote_LerProdutosAsync(ByVal wn_registro As Integer, ByVal tbCodigosLeitura As System.Data.DataTable, ByVal wn_sistemaanterior As Integer, ByVal userState As Object)
        If (Me.frmCarregarLote_LerProdutosOperationCompleted Is Nothing) Then
            Me.frmCarregarLote_LerProdutosOperationCompleted = AddressOf Me.OnfrmCarregarLote_LerProdutosOperationCompleted
        End If
        ' Passes the same three values as the synchronous version, now through the asynchronous
        ' path, so the calling thread is not blocked while the server reads the products.
        Me.InvokeAsync("frmCarregarLote_LerProdutos", New Object() {wn_registro, tbCodigosLeitura, wn_sistemaanterior}, Me.frmCarregarLote_LerProdutosOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmCarregarLote_LerProdutosOperationCompleted(ByVal arg As Object)
        ' The result reaches callers only through this event. No other member of this class stores
        ' it.
        If (Not (Me.frmCarregarLote_LerProdutosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmCarregarLote_LerProdutosCompleted(Me, New frmCarregarLote_LerProdutosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmInventario_LerProdutoCodigo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmInventario_LerProdutoCodigo(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable) As System.Data.DataTable
        ' Sends one table next to the integer that every operation in this class passes first, and
        ' returns the table from the reply.
        Dim results() As Object = Me.Invoke("frmInventario_LerProdutoCodigo", New Object() {wn_registro, tbProdutos})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmInventario_LerProdutoCodigoAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable)
        ' The two-argument overload is convenient only when a single call of this operation is
        ' outstanding at a time.
        Me.frmInventario_LerProdutoCodigoAsync(wn_registro, tbProdutos, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmInventario_LerProdutoCodigoAsync(ByVal wn_registro As Integer, ByVal tbProdutos As System.Data.DataTable, ByVal userState As Object)
        ' This lazy assignment means the handler is bound to this instance. Events from the call
        ' are raised on this object, not on another client.
        If (Me.frmInventario_LerProdutoCodigoOperationCompleted Is Nothing) Then
            Me.frmInventario_LerProdutoCodigoOperationCompleted = AddressOf Me.OnfrmInventario_LerProdutoCodigoOperationCompleted
        End If
        ' tbProdutos is serialized when the request is written, so the reply reflects the table's
        ' contents as sent, not any later edits.
        Me.InvokeAsync("frmInventario_LerProdutoCodigo", New Object() {wn_registro, tbProdutos}, Me.frmInventario_LerProdutoCodigoOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmInventario_LerProdutoCodigoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmInventario_LerProdutoCodigoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmInventario_LerProdutoCodigoCompleted(Me, New frmInventario_LerProdutoCodigoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmInventario_efetivar_inventario_UmModelo_Servidor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmInventario_efetivar_inventario_UmModelo_Servidor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal tbDiferencas As System.Data.DataTable, ByVal tbModelos As System.Data.DataTable) As System.Data.DataTable
        ' Five values go in the declared order: three integers, then the differences table and the
        ' models table. Swapping the two tables would not raise a type error, because both are
        ' DataTables, so their order must be checked by hand.
        Dim results() As Object = Me.Invoke("frmInventario_efetivar_inventario_UmModelo_Servidor", New Object() {wn_registro, wn_codigoloja, wn_codigousuario, tbDiferencas, tbModelos})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmInventario_efetivar_inventario_UmModelo_ServidorAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal tbDiferencas As System.Data.DataTable, ByVal tbModelos As System.Data.DataTable)
        ' Forwards unchanged, with Nothing appended as user state.
        Me.frmInventario_efetivar_inventario_UmModelo_ServidorAsync(wn_registro, wn_codigoloja, wn_codigousuario, tbDiferencas, tbModelos, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmInventario_efetivar_inventario_UmModelo_ServidorAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal tbDiferencas As System.Data.DataTable, ByVal tbModelos As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmInventario_efetivar_inventario_UmModelo_ServidorOperationCompleted Is Nothing) Then
            Me.frmInventario_efetivar_inventario_UmModelo_ServidorOperationCompleted = AddressOf Me.OnfrmInventario_efetivar_inventario_UmModelo_ServidorOperationCompleted
        End If
        ' Like the synchronous call, this passes both tables in the same order, so the server
        ' matches them by element name and position.
        Me.InvokeAsync("frmInventario_efetivar_inventario_UmModelo_Servidor", New Object() {wn_registro, wn_codigoloja, wn_codigousuario, tbDiferencas, tbModelos}, Me.frmInventario_efetivar_inventario_UmModelo_ServidorOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmInventario_efetivar_inventario_UmModelo_ServidorOperationCompleted(ByVal arg As Object)
        ' Checks for subscribers only when the call ends. No event is queued for handlers attached
        ' afterwards.
        If (Not (Me.frmInventario_efetivar_inventario_UmModelo_ServidorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmInventario_efetivar_inventario_UmModelo_ServidorCompleted(Me, New frmInventario_efetivar_inventario_UmModelo_ServidorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmInventario_produtos_inventario_Servidor_com_marca", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmInventario_produtos_inventario_Servidor_com_marca(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_tipoinventario As Integer, ByVal tbModelo As System.Data.DataTable, ByVal wn_codmarca As Integer) As System.Data.DataTable
        ' The marca code is sent after the model table, as the fifth element. It is an Integer, so
        ' zero is a valid value and goes over the wire like any other.
        Dim results() As Object = Me.Invoke("frmInventario_produtos_inventario_Servidor_com_marca", New Object() {wn_registro, wn_codigoloja, wn_tipoinventario, tbModelo, wn_codmarca})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmInventario_produtos_inventario_Servidor_com_marcaAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_tipoinventario As Integer, ByVal tbModelo As System.Data.DataTable, ByVal wn_codmarca As Integer)
        ' Appends Nothing as user state and takes the full overload's path.
        Me.frmInventario_produtos_inventario_Servidor_com_marcaAsync(wn_registro, wn_codigoloja, wn_tipoinventario, tbModelo, wn_codmarca, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmInventario_produtos_inventario_Servidor_com_marcaAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_tipoinventario As Integer, ByVal tbModelo As System.Data.DataTable, ByVal wn_codmarca As Integer, ByVal userState As Object)
        If (Me.frmInventario_produtos_inventario_Servidor_com_marcaOperationCompleted Is Nothing) Then
            Me.frmInventario_produtos_inventario_Servidor_com_marcaOperationCompleted = AddressOf Me.OnfrmInventario_produtos_inventario_Servidor_com_marcaOperationCompleted
        End If
        ' The handler stored in the field above is what turns the finished call into the matching
        ' Completed event.
        Me.InvokeAsync("frmInventario_produtos_inventario_Servidor_com_marca", New Object() {wn_registro, wn_codigoloja, wn_tipoinventario, tbModelo, wn_codmarca}, Me.frmInventario_produtos_inventario_Servidor_com_marcaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmInventario_produtos_inventario_Servidor_com_marcaOperationCompleted(ByVal arg As Object)
        ' No subscriber means the product list from the server is never seen by the caller.
        If (Not (Me.frmInventario_produtos_inventario_Servidor_com_marcaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmInventario_produtos_inventario_Servidor_com_marcaCompleted(Me, New frmInventario_produtos_inventario_Servidor_com_marcaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmInventario_efetivar_inventario_Servidor_marca", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmInventario_efetivar_inventario_Servidor_marca(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wn_inventario_inicial As Integer, ByVal wn_tipo_invertario As Integer, ByVal wn_codmarca As Integer, ByVal tbDiferencas As System.Data.DataTable, ByVal tbModelos As System.Data.DataTable, ByVal wl_excluironline As Boolean) As System.Data.DataTable
        ' Nine values go in the declared order. wl_excluironline is a Boolean and is sent as an
        ' XML boolean element, while the other non-table values are integers. Two tables sit
        ' between the integers and the Boolean, so adding a parameter means updating this array
        ' and the asynchronous one together.
        Dim results() As Object = Me.Invoke("frmInventario_efetivar_inventario_Servidor_marca", New Object() {wn_registro, wn_codigoloja, wn_codigousuario, wn_inventario_inicial, wn_tipo_invertario, wn_codmarca, tbDiferencas, tbModelos, wl_excluironline})
        ' The first reply element is cast to DataTable. If the server reports no table, the caller
        ' receives Nothing.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmInventario_efetivar_inventario_Servidor_marcaAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wn_inventario_inicial As Integer, ByVal wn_tipo_invertario As Integer, ByVal wn_codmarca As Integer, ByVal tbDiferencas As System.Data.DataTable, ByVal tbModelos As System.Data.DataTable, ByVal wl_excluironline As Boolean)
        ' Passes all nine values and then Nothing, keeping the two asynchronous overloads
        ' identical apart from user state.
        Me.frmInventario_efetivar_inventario_Servidor_marcaAsync(wn_registro, wn_codigoloja, wn_codigousuario, wn_inventario_inicial, wn_tipo_invertario, wn_codmarca, tbDiferencas, tbModelos, wl_excluironline, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmInventario_efetivar_inventario_Servidor_marcaAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wn_inventario_inicial As Integer, ByVal wn_tipo_invertario As Integer, ByVal wn_codmarca As Integer, ByVal tbDiferencas As System.Data.DataTable, ByVal tbModelos As System.Data.DataTable, ByVal wl_excluironline As Boolean, ByVal userState As Object)
        If (Me.frmInventario_efetivar_inventario_Servidor_marcaOperationCompleted Is Nothing) Then
            Me.frmInventario_efetivar_inventario_Servidor_marcaOperationCompleted = AddressOf Me.OnfrmInventario_efetivar_inventario_Servidor_marcaOperationCompleted
        End If
        ' This array must stay identical in content and order to the synchronous one above. Both
        ' are built by hand from the same parameter list.
        Me.InvokeAsync("frmInventario_efetivar_inventario_Servidor_marca", New Object() {wn_registro, wn_codigoloja, wn_codigousuario, wn_inventario_inicial, wn_tipo_invertario, wn_codmarca, tbDiferencas, tbModelos, wl_excluironline}, Me.frmInventario_efetivar_inventario_Servidor_marcaOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmInventario_efetivar_inventario_Servidor_marcaOperationCompleted(ByVal arg As Object)
        ' Ends the asynchronous path for this operation. When no handler is attached, even a
        ' server-side error from this call goes unreported.
        If (Not (Me.frmInventario_efetivar_inventario_Servidor_marcaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmInventario_efetivar_inventario_Servidor_marcaCompleted(Me, New frmInventario_efetivar_inventario_Servidor_marcaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmInventario_ArquivoCodigos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmInventario_ArquivoCodigos(ByVal wn_registro As Integer) As System.Data.DataSet
        ' This is the only operation here whose reply is a DataSet rather than a DataTable. The
        ' only argument sent is the leading integer.
        Dim results() As Object = Me.Invoke("frmInventario_ArquivoCodigos", New Object() {wn_registro})
        ' The cast targets DataSet to match the declared return type. Code that expects a single
        ' table must pick one from the returned set's Tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmInventario_ArquivoCodigosAsync(ByVal wn_registro As Integer)
        ' Appends Nothing as user state to the single integer argument.
        Me.frmInventario_ArquivoCodigosAsync(wn_registro, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmInventario_ArquivoCodigosAsync(ByVal wn_registro As Integer, ByVal userState As Object)
        If (Me.frmInventario_ArquivoCodigosOperationCompleted Is Nothing) Then
            Me.frmInventario_ArquivoCodigosOperationCompleted = AddressOf Me.OnfrmInventario_ArquivoCodigosOperationCompleted
        End If
        ' A one-element array still goes through the same wrapped request, with the element named
        ' after the parameter.
        Me.InvokeAsync("frmInventario_ArquivoCodigos", New Object() {wn_registro}, Me.frmInventario_ArquivoCodigosOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmInventario_ArquivoCodigosOperationCompleted(ByVal arg As Object)
        ' The DataSet result reaches subscribers only through the typed argument built below.
        If (Not (Me.frmInventario_ArquivoCodigosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmInventario_ArquivoCodigosCompleted(Me, New frmInventario_ArquivoCodigosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmGerenciarLicencas_GravaLocal", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmGerenciarLicencas_GravaLocal(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal tbListaLicenca As System.Data.DataTable) As System.Data.DataTable
        ' The store code and the license list table are sent along with the leading integer. The
        ' table needs a TableName, or its schema cannot be written.
        Dim results() As Object = Me.Invoke("frmGerenciarLicencas_GravaLocal", New Object() {wn_registro, wn_codigoloja, tbListaLicenca})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmGerenciarLicencas_GravaLocalAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal tbListaLicenca As System.Data.DataTable)
        ' Forwards with Nothing so this overload shares the full overload's delegate set-up.
        Me.frmGerenciarLicencas_GravaLocalAsync(wn_registro, wn_codigoloja, tbListaLicenca, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmGerenciarLicencas_GravaLocalAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal tbListaLicenca As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmGerenciarLicencas_GravaLocalOperationCompleted Is Nothing) Then
            Me.frmGerenciarLicencas_GravaLocalOperationCompleted = AddressOf Me.OnfrmGerenciarLicencas_GravaLocalOperationCompleted
        End If
        ' Sends the same three values as the synchronous call, through InvokeAsync.
        Me.InvokeAsync("frmGerenciarLicencas_GravaLocal", New Object() {wn_registro, wn_codigoloja, tbListaLicenca}, Me.frmGerenciarLicencas_GravaLocalOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmGerenciarLicencas_GravaLocalOperationCompleted(ByVal arg As Object)
        ' As with the other handlers, the event is raised only if someone is listening when the
        ' call completes.
        If (Not (Me.frmGerenciarLicencas_GravaLocalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmGerenciarLicencas_GravaLocalCompleted(Me, New frmGerenciarLicencas_GravaLocalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmGerenciarLicencas_grava_licenca_local", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmGerenciarLicencas_grava_licenca_local(ByVal wn_registro As Integer, ByVal wc_licenca As String, ByVal wc_chave As String) As System.Data.DataTable
        ' Both string arguments travel as element text in the request body. Their content is sent
        ' exactly as passed, with no encoding or checking in this method.
        Dim results() As Object = Me.Invoke("frmGerenciarLicencas_grava_licenca_local", New Object() {wn_registro, wc_licenca, wc_chave})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmGerenciarLicencas_grava_licenca_localAsync(ByVal wn_registro As Integer, ByVal wc_licenca As String, ByVal wc_chave As String)
        ' Appends Nothing as user state to the two strings and the integer.
        Me.frmGerenciarLicencas_grava_licenca_localAsync(wn_registro, wc_licenca, wc_chave, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmGerenciarLicencas_grava_licenca_localAsync(ByVal wn_registro As Integer, ByVal wc_licenca As String, ByVal wc_chave As String, ByVal userState As Object)
        If (Me.frmGerenciarLicencas_grava_licenca_localOperationCompleted Is Nothing) Then
            Me.frmGerenciarLicencas_grava_licenca_localOperationCompleted = AddressOf Me.OnfrmGerenciarLicencas_grava_licenca_localOperationCompleted
        End If
        ' The two strings follow the integer in the same order as the synchronous call.
        Me.InvokeAsync("frmGerenciarLicencas_grava_licenca_local", New Object() {wn_registro, wc_licenca, wc_chave}, Me.frmGerenciarLicencas_grava_licenca_localOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmGerenciarLicencas_grava_licenca_localOperationCompleted(ByVal arg As Object)
        ' The handler's reply is dropped when no subscriber is attached, so callers must subscribe
        ' before relying on this call's result.
        If (Not (Me.frmGerenciarLicencas_grava_licenca_localCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmGerenciarLicencas_grava_licenca_localCompleted(Me, New frmGerenciarLicencas_grava_licenca_localCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmAtivaLoja_GravaLocal", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmAtivaLoja_GravaLocal(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal tbListaLicenca As System.Data.DataTable) As System.Data.DataTable
        ' Takes the same argument shapes as frmGerenciarLicencas_GravaLocal but calls a different
        ' server operation name and SOAPAction. The two methods are interchangeable only in
        ' signature, not in what they call.
        Dim results() As Object = Me.Invoke("frmAtivaLoja_GravaLocal", New Object() {wn_registro, wn_codigoloja, tbListaLicenca})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmAtivaLoja_GravaLocalAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal tbListaLicenca As System.Data.DataTable)
        ' Forwards with Nothing as user state.
        Me.frmAtivaLoja_GravaLocalAsync(wn_registro, wn_codigoloja, tbListaLicenca, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub frmAtivaLoja_GravaLocalAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal tbListaLicenca As System.Data.DataTable, ByVal userState As Object)
        If (Me.frmAtivaLoja_GravaLocalOperationCompleted Is Nothing) Then
            Me.frmAtivaLoja_GravaLocalOperationCompleted = AddressOf Me.OnfrmAtivaLoja_GravaLocalOperationCompleted
        End If
        ' The operation name string here must match this class's synchronous method exactly,
        ' including letter case, for the base class to find its SOAP metadata.
        Me.InvokeAsync("frmAtivaLoja_GravaLocal", New Object() {wn_registro, wn_codigoloja, tbListaLicenca}, Me.frmAtivaLoja_GravaLocalOperationCompleted, userState)
    End Sub
    
    Private Sub OnfrmAtivaLoja_GravaLocalOperationCompleted(ByVal arg As Object)
        ' The result is delivered only through the typed Completed event, and only to handlers
        ' attached at completion time.
        If (Not (Me.frmAtivaLoja_GravaLocalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmAtivaLoja_GravaLocalCompleted(Me, New frmAtivaLoja_GravaLocalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmGerenciarLicencas_grava_local_aprovacao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmGerenciarLicencas_grava_local_aprovacao(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wc_nlicenca As String, ByVal wn_codtipo As Integer) As System.Data.DataTable
        ' Sends four values: two integers, a license string and a type code. The string goes third
        ' and the type code last, matching the parameter list.
        Dim results() As Object = Me.Invoke("frmGerenciarLicencas_grava_local_aprovacao", New Object() {wn_registro, wn_codigoloja, wc_nlicenca, wn_codtipo})
        ' As elsewhere, the first reply element is the return value, and it is Nothing when the
        ' reply carries no table.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub frmGerenciarLicencas_grava_local_aprovacaoAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wc_nlicenca As String, ByVal wn_codtipo As Integer)
        ' Adds Nothing as user state and delegates to the overload that also takes a user state.
        Me.frmGerenciarLicencas_grava_local_aprovacaoAsync(wn_registro, wn_codigoloja, wc_nlicenca, wn_codtipo, Nothing)
    End Sub
    
End Class
