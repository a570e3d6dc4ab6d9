' A client-side proxy for a set of SOAP web service operations, built on the inherited
' SoapHttpClientProtocol plumbing. Each operation comes as a blocking Function and as an
' event-based asynchronous call to the same SOAP action. The blocking Function packs its arguments
' into an Object array in parameter order, hands it to the inherited Invoke, and casts element 0
' of the reply. The asynchronous path goes from a state-less overload to the state-taking
' overload, which binds a per-operation callback delegate once and calls InvokeAsync. The base
' class later calls the private handler, which raises the typed Completed event only when
' something is subscribed.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class ServiceNVRetaguarda
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion callback that InvokeAsync gets for CB_QtdSMSEnviadoMesCorrente. It is typed as
    ''' taking Object because InvokeAsync expects a SendOrPostCallback, so the argument has to be
    ''' cast back to InvokeCompletedEventArgs before its fields can be read.
    ''' </summary>
    Private Sub OnCB_QtdSMSEnviadoMesCorrenteOperationCompleted(ByVal arg As Object)
        ' CB_QtdSMSEnviadoMesCorrenteCompletedEvent is the hidden backing field Visual Basic
        ' creates for the event, and it is Nothing while no handler is attached. In that case the
        ' call's result, error and cancellation flag are silently dropped.
        If (Not (Me.CB_QtdSMSEnviadoMesCorrenteCompletedEvent) Is Nothing) Then
            ' The base class always passes an InvokeCompletedEventArgs here, so this CType is a
            ' plain downcast and needs no conversion.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' invokeArgs.Results is the reply's Object array, whose element 0 holds the
            ' operation's return value. Error is set when the call failed, Cancelled is set when
            ' CancelAsync was called with the same userState, and UserState hands back whatever
            ' the caller passed in.
            RaiseEvent CB_QtdSMSEnviadoMesCorrenteCompleted(Me, New CB_QtdSMSEnviadoMesCorrenteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking proxy for CB_ReativarCashback. The first attribute argument becomes the SOAPAction
    ''' header. Wrapped style puts one element named after the operation in the body, with one child
    ''' element per parameter named after that parameter, so renaming a parameter here changes what
    ''' the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CB_ReativarCashback", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CB_ReativarCashback(ByVal wn_registro As Integer, ByVal wd_dtvalidade As Date, ByVal tbcodigos As System.Data.DataTable) As System.Data.DataTable
        ' Invoke finds this method by the name string, reads its attribute and parameter list, and
        ' serializes the array against that list by position, so the array must keep the same
        ' order and count (three here). The calling thread blocks until the reply arrives. A SOAP
        ' fault surfaces as SoapException and a transport failure as WebException. tbcodigos goes
        ' through DataTable's own XML serialization, which fails if its TableName is empty.
        Dim results() As Object = Me.Invoke("CB_ReativarCashback", New Object() {wn_registro, wd_dtvalidade, tbcodigos})
        ' For a reference type, CType lets Nothing pass through unchanged, so a reply with no
        ' table gives the caller Nothing rather than an exception.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as userState, so the Completed event handler cannot
    ''' tell this call apart from others by its state object.
    ''' </summary>
    Public Overloads Sub CB_ReativarCashbackAsync(ByVal wn_registro As Integer, ByVal wd_dtvalidade As Date, ByVal tbcodigos As System.Data.DataTable)
        Me.CB_ReativarCashbackAsync(wn_registro, wd_dtvalidade, tbcodigos, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState travels unchanged to the Completed event and is also the key that CancelAsync uses
    ''' to target this call.
    ''' </summary>
    Public Overloads Sub CB_ReativarCashbackAsync(ByVal wn_registro As Integer, ByVal wd_dtvalidade As Date, ByVal tbcodigos As System.Data.DataTable, ByVal userState As Object)
        ' The delegate is created on the first asynchronous call and kept in the field, so later
        ' calls on this instance reuse the same callback object.
        If (Me.CB_ReativarCashbackOperationCompleted Is Nothing) Then
            Me.CB_ReativarCashbackOperationCompleted = AddressOf Me.OnCB_ReativarCashbackOperationCompleted
        End If
        ' InvokeAsync returns at once and later delivers the outcome to
        ' OnCB_ReativarCashbackOperationCompleted. It looks up metadata by the name
        ' "CB_ReativarCashback", so this array is serialized against the synchronous Function's
        ' parameter list and must follow its order.
        Me.InvokeAsync("CB_ReativarCashback", New Object() {wn_registro, wd_dtvalidade, tbcodigos}, Me.CB_ReativarCashbackOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the base-class completion arguments for CB_ReativarCashback into the operation's
    ''' typed event arguments and raises CB_ReativarCashbackCompleted.
    ''' </summary>
    Private Sub OnCB_ReativarCashbackOperationCompleted(ByVal arg As Object)
        ' Skips the work when no handler is subscribed, in the same way as the other completion
        ' handlers.
        If (Not (Me.CB_ReativarCashbackCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CB_ReativarCashbackCompleted(Me, New CB_ReativarCashbackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking proxy for CDESC_GerarCupom, which has the longest parameter list here: 26 values
    ''' made up of integers, one string, one Boolean and nine Dates. Date is a value type, so every
    ''' date element is always sent, and an unset Date goes out as its default value instead of
    ''' being left out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CDESC_GerarCupom", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CDESC_GerarCupom(ByVal wn_registro As Integer, ByVal wn_pessoa As Integer, ByVal wn_sexo As Integer, ByVal wn_ecivil As Integer, ByVal wn_mes As Integer, ByVal wc_messtring As String, ByVal wn_grupo1 As Integer, ByVal wn_grupo2 As Integer, ByVal wl_semcupomvalido As Boolean, ByVal wn_periodocompra As Integer, ByVal wn_marca As Integer, ByVal wn_genero As Integer, ByVal wn_categoria As Integer, ByVal wn_tamanho As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_periodocadastro As Integer, ByVal wd_iniciocadastro As Date, ByVal wd_finalcadastro As Date, ByVal wn_loja As Integer, ByVal wn_semcompra As Integer, ByVal wd_iniciosemcompra As Date, ByVal wd_finalsemcompra As Date, ByVal wn_recompra As Integer, ByVal wd_iniciorecompra As Date, ByVal wd_finalrecompra As Date) As System.Data.DataTable
        ' The array position has to match the parameter position. For example, wn_loja is the 20th
        ' parameter and sits at index 19, while wd_finalrecompra is the 26th and sits at index 25.
        ' Dropping or swapping one entry shifts every later value into the wrong element, or makes
        ' the count mismatch so serialization fails. A Nothing wc_messtring is left out of the
        ' request rather than sent as an empty element.
        Dim results() As Object = Me.Invoke("CDESC_GerarCupom", New Object() {wn_registro, wn_pessoa, wn_sexo, wn_ecivil, wn_mes, wc_messtring, wn_grupo1, wn_grupo2, wl_semcupomvalido, wn_periodocompra, wn_marca, wn_genero, wn_categoria, wn_tamanho, wd_inicio, wd_final, wn_periodocadastro, wd_iniciocadastro, wd_finalcadastro, wn_loja, wn_semcompra, wd_iniciosemcompra, wd_finalsemcompra, wn_recompra, wd_iniciorecompra, wd_finalrecompra})
        ' Element 0 of the reply is the returned table. Nothing comes back as Nothing.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Forwards all 26 arguments unchanged and adds a Nothing userState.
    ''' </summary>
    Public Overloads Sub CDESC_GerarCupomAsync(ByVal wn_registro As Integer, ByVal wn_pessoa As Integer, ByVal wn_sexo As Integer, ByVal wn_ecivil As Integer, ByVal wn_mes As Integer, ByVal wc_messtring As String, ByVal wn_grupo1 As Integer, ByVal wn_grupo2 As Integer, ByVal wl_semcupomvalido As Boolean, ByVal wn_periodocompra As Integer, ByVal wn_marca As Integer, ByVal wn_genero As Integer, ByVal wn_categoria As Integer, ByVal wn_tamanho As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_periodocadastro As Integer, ByVal wd_iniciocadastro As Date, ByVal wd_finalcadastro As Date, ByVal wn_loja As Integer, ByVal wn_semcompra As Integer, ByVal wd_iniciosemcompra As Date, ByVal wd_finalsemcompra As Date, ByVal wn_recompra As Integer, ByVal wd_iniciorecompra As Date, ByVal wd_finalrecompra As Date)
        Me.CDESC_GerarCupomAsync(wn_registro, wn_pessoa, wn_sexo, wn_ecivil, wn_mes, wc_messtring, wn_grupo1, wn_grupo2, wl_semcupomvalido, wn_periodocompra, wn_marca, wn_genero, wn_categoria, wn_tamanho, wd_inicio, wd_final, wn_periodocadastro, wd_iniciocadastro, wd_finalcadastro, wn_loja, wn_semcompra, wd_iniciosemcompra, wd_finalsemcompra, wn_recompra, wd_iniciorecompra, wd_finalrecompra, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same 26 parameters as the synchronous Function, plus userState as the 27th.
    ''' </summary>
    Public Overloads Sub CDESC_GerarCupomAsync(ByVal wn_registro As Integer, ByVal wn_pessoa As Integer, ByVal wn_sexo As Integer, ByVal wn_ecivil As Integer, ByVal wn_mes As Integer, ByVal wc_messtring As String, ByVal wn_grupo1 As Integer, ByVal wn_grupo2 As Integer, ByVal wl_semcupomvalido As Boolean, ByVal wn_periodocompra As Integer, ByVal wn_marca As Integer, ByVal wn_genero As Integer, ByVal wn_categoria As Integer, ByVal wn_tamanho As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_periodocadastro As Integer, ByVal wd_iniciocadastro As Date, ByVal wd_finalcadastro As Date, ByVal wn_loja As Integer, ByVal wn_semcompra As Integer, ByVal wd_iniciosemcompra As Date, ByVal wd_finalsemcompra As Date, ByVal wn_recompra As Integer, ByVal wd_iniciorecompra As Date, ByVal wd_finalrecompra As Date, ByVal userState As Object)
        ' The callback is bound lazily, as in the other asynchronous overloads.
        If (Me.CDESC_GerarCupomOperationCompleted Is Nothing) Then
            Me.CDESC_GerarCupomOperationCompleted = AddressOf Me.OnCDESC_GerarCupomOperationCompleted
        End If
        ' This array has to mirror the one in the blocking call element for element. InvokeAsync
        ' serializes it against the parameter list of the Function named "CDESC_GerarCupom", not
        ' against this overload's signature.
        Me.InvokeAsync("CDESC_GerarCupom", New Object() {wn_registro, wn_pessoa, wn_sexo, wn_ecivil, wn_mes, wc_messtring, wn_grupo1, wn_grupo2, wl_semcupomvalido, wn_periodocompra, wn_marca, wn_genero, wn_categoria, wn_tamanho, wd_inicio, wd_final, wn_periodocadastro, wd_iniciocadastro, wd_finalcadastro, wn_loja, wn_semcompra, wd_iniciosemcompra, wd_finalsemcompra, wn_recompra, wd_iniciorecompra, wd_finalrecompra}, Me.CDESC_GerarCupomOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion path for CDESC_GerarCupom. The reply's table reaches subscribers through
    ''' CDESC_GerarCupomCompletedEventArgs.
    ''' </summary>
    Private Sub OnCDESC_GerarCupomOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the finished call's table is discarded.
        If (Not (Me.CDESC_GerarCupomCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CDESC_GerarCupomCompleted(Me, New CDESC_GerarCupomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking proxy for CDESC_RegistrarLordaNor. wn_valor is Single and is sent as xs:float,
    ''' which carries about seven significant digits, so a value such as 16777217 reaches the server
    ''' as 16777216.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CDESC_RegistrarLordaNor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CDESC_RegistrarLordaNor(ByVal wn_registro As Integer, ByVal wn_codcliente As Integer, ByVal wc_codigocb As String, ByVal wc_celular As String, ByVal wn_valor As Single, ByVal wn_tipo As Integer, ByVal wn_tipomsg As Integer, ByVal wn_codstatus As Integer, ByVal wn_diasvalidade As Integer, ByVal wn_codlojacb As Integer, ByVal wn_codigocupom As Integer) As System.Data.DataTable
        ' Eleven values go out in declaration order. wc_codigocb and wc_celular are strings, and
        ' either one left as Nothing is omitted from the request, so the server sees a missing
        ' element rather than an empty one.
        Dim results() As Object = Me.Invoke("CDESC_RegistrarLordaNor", New Object() {wn_registro, wn_codcliente, wc_codigocb, wc_celular, wn_valor, wn_tipo, wn_tipomsg, wn_codstatus, wn_diasvalidade, wn_codlojacb, wn_codigocupom})
        ' Returns the first reply element as a DataTable, or Nothing when the reply has none.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Delegates with a Nothing userState.
    ''' </summary>
    Public Overloads Sub CDESC_RegistrarLordaNorAsync(ByVal wn_registro As Integer, ByVal wn_codcliente As Integer, ByVal wc_codigocb As String, ByVal wc_celular As String, ByVal wn_valor As Single, ByVal wn_tipo As Integer, ByVal wn_tipomsg As Integer, ByVal wn_codstatus As Integer, ByVal wn_diasvalidade As Integer, ByVal wn_codlojacb As Integer, ByVal wn_codigocupom As Integer)
        Me.CDESC_RegistrarLordaNorAsync(wn_registro, wn_codcliente, wc_codigocb, wc_celular, wn_valor, wn_tipo, wn_tipomsg, wn_codstatus, wn_diasvalidade, wn_codlojacb, wn_codigocupom, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is appended after the eleven operation arguments and is not part of the SOAP
    ''' request.
    ''' </summary>
    Public Overloads Sub CDESC_RegistrarLordaNorAsync(ByVal wn_registro As Integer, ByVal wn_codcliente As Integer, ByVal wc_codigocb As String, ByVal wc_celular As String, ByVal wn_valor As Single, ByVal wn_tipo As Integer, ByVal wn_tipomsg As Integer, ByVal wn_codstatus As Integer, ByVal wn_diasvalidade As Integer, ByVal wn_codlojacb As Integer, ByVal wn_codigocupom As Integer, ByVal userState As Object)
        ' Binds the completion callback on first use only.
        If (Me.CDESC_RegistrarLordaNorOperationCompleted Is Nothing) Then
            Me.CDESC_RegistrarLordaNorOperationCompleted = AddressOf Me.OnCDESC_RegistrarLordaNorOperationCompleted
        End If
        ' Must keep the same order as the Function's parameters, because serialization is driven
        ' by the method named "CDESC_RegistrarLordaNor".
        Me.InvokeAsync("CDESC_RegistrarLordaNor", New Object() {wn_registro, wn_codcliente, wc_codigocb, wc_celular, wn_valor, wn_tipo, wn_tipomsg, wn_codstatus, wn_diasvalidade, wn_codlojacb, wn_codigocupom}, Me.CDESC_RegistrarLordaNorOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises CDESC_RegistrarLordaNorCompleted with the finished call's outcome.
    ''' </summary>
    Private Sub OnCDESC_RegistrarLordaNorOperationCompleted(ByVal arg As Object)
        If (Not (Me.CDESC_RegistrarLordaNorCompletedEvent) Is Nothing) Then
            ' Cast needed because the callback parameter is Object.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CDESC_RegistrarLordaNorCompleted(Me, New CDESC_RegistrarLordaNorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking proxy for CDESC_CupomEmUso, which takes two integers and returns a DataTable. An
    ''' Integer is never Nothing, so both elements are always sent, even when zero.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CDESC_CupomEmUso", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CDESC_CupomEmUso(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable
        ' A two-element array in the order wn_registro, wn_codigo.
        Dim results() As Object = Me.Invoke("CDESC_CupomEmUso", New Object() {wn_registro, wn_codigo})
        ' The reply's element 0, cast to DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Delegates with a Nothing userState.
    ''' </summary>
    Public Overloads Sub CDESC_CupomEmUsoAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer)
        Me.CDESC_CupomEmUsoAsync(wn_registro, wn_codigo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the call without waiting for it and reports the result through
    ''' CDESC_CupomEmUsoCompleted.
    ''' </summary>
    Public Overloads Sub CDESC_CupomEmUsoAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal userState As Object)
        ' The delegate is created once per proxy instance.
        If (Me.CDESC_CupomEmUsoOperationCompleted Is Nothing) Then
            Me.CDESC_CupomEmUsoOperationCompleted = AddressOf Me.OnCDESC_CupomEmUsoOperationCompleted
        End If
        ' Follows the parameter order of the CDESC_CupomEmUso Function.
        Me.InvokeAsync("CDESC_CupomEmUso", New Object() {wn_registro, wn_codigo}, Me.CDESC_CupomEmUsoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for CDESC_CupomEmUso. It runs only after InvokeAsync has finished.
    ''' </summary>
    Private Sub OnCDESC_CupomEmUsoOperationCompleted(ByVal arg As Object)
        If (Not (Me.CDESC_CupomEmUsoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error should be checked before the typed args are used, since a failed call still
            ' reaches this line.
            RaiseEvent CDESC_CupomEmUsoCompleted(Me, New CDESC_CupomEmUsoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking proxy for CDESC_CriarCupom. wn_desconto and wn_vlminimo are Single, so they are
    ''' sent as xs:float with its limited precision. wl_valorvariavel is sent as xs:boolean, written
    ''' as true or false.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CDESC_CriarCupom", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CDESC_CriarCupom(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_marca As Integer, ByVal wn_categoria As Integer, ByVal wn_codmsg As Integer, ByVal wn_desconto As Single, ByVal wn_validade As Integer, ByVal wn_vlminimo As Single, ByVal wl_valorvariavel As Boolean) As System.Data.DataTable
        ' Ten values in declaration order, from wn_registro at index 0 to wl_valorvariavel at
        ' index 9.
        Dim results() As Object = Me.Invoke("CDESC_CriarCupom", New Object() {wn_registro, wn_codigo, wc_descricao, wn_marca, wn_categoria, wn_codmsg, wn_desconto, wn_validade, wn_vlminimo, wl_valorvariavel})
        ' Returns element 0 as a DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Delegates with a Nothing userState.
    ''' </summary>
    Public Overloads Sub CDESC_CriarCupomAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_marca As Integer, ByVal wn_categoria As Integer, ByVal wn_codmsg As Integer, ByVal wn_desconto As Single, ByVal wn_validade As Integer, ByVal wn_vlminimo As Single, ByVal wl_valorvariavel As Boolean)
        Me.CDESC_CriarCupomAsync(wn_registro, wn_codigo, wc_descricao, wn_marca, wn_categoria, wn_codmsg, wn_desconto, wn_validade, wn_vlminimo, wl_valorvariavel, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same ten parameters, plus the state object.
    ''' </summary>
    Public Overloads Sub CDESC_CriarCupomAsync(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_marca As Integer, ByVal wn_categoria As Integer, ByVal wn_codmsg As Integer, ByVal wn_desconto As Single, ByVal wn_validade As Integer, ByVal wn_vlminimo As Single, ByVal wl_valorvariavel As Boolean, ByVal userState As Object)
        ' The callback delegate is set up the first time only.
        If (Me.CDESC_CriarCupomOperationCompleted Is Nothing) Then
            Me.CDESC_CriarCupomOperationCompleted = AddressOf Me.OnCDESC_CriarCupomOperationCompleted
        End If
        ' This array's order must match the one in the blocking Function.
        Me.InvokeAsync("CDESC_CriarCupom", New Object() {wn_registro, wn_codigo, wc_descricao, wn_marca, wn_categoria, wn_codmsg, wn_desconto, wn_validade, wn_vlminimo, wl_valorvariavel}, Me.CDESC_CriarCupomOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises CDESC_CriarCupomCompleted when the asynchronous call finishes.
    ''' </summary>
    Private Sub OnCDESC_CriarCupomOperationCompleted(ByVal arg As Object)
        If (Not (Me.CDESC_CriarCupomCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CDESC_CriarCupomCompleted(Me, New CDESC_CriarCupomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking proxy for CDESC_ConsultaGerencial, with a date range, a wn_loja value and a
    ''' wn_codtipo value. The serializer writes each Date according to its Kind: an Unspecified date
    ''' goes out with no time-zone offset, while a Local one, such as Now, carries the machine's
    ''' offset, so the server may read the two differently.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CDESC_ConsultaGerencial", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CDESC_ConsultaGerencial(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer, ByVal wn_codtipo As Integer) As System.Data.DataTable
        ' Five elements, with wd_inicio at index 1 and wd_final at index 2. Swapping the two
        ' arguments at the call site would not be caught here.
        Dim results() As Object = Me.Invoke("CDESC_ConsultaGerencial", New Object() {wn_registro, wd_inicio, wd_final, wn_loja, wn_codtipo})
        ' The reply's table, or Nothing.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Delegates with a Nothing userState.
    ''' </summary>
    Public Overloads Sub CDESC_ConsultaGerencialAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer, ByVal wn_codtipo As Integer)
        Me.CDESC_ConsultaGerencialAsync(wn_registro, wd_inicio, wd_final, wn_loja, wn_codtipo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous form of CDESC_ConsultaGerencial that carries a caller-chosen userState.
    ''' </summary>
    Public Overloads Sub CDESC_ConsultaGerencialAsync(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer, ByVal wn_codtipo As Integer, ByVal userState As Object)
        ' The callback field is bound once, then reused.
        If (Me.CDESC_ConsultaGerencialOperationCompleted Is Nothing) Then
            Me.CDESC_ConsultaGerencialOperationCompleted = AddressOf Me.OnCDESC_ConsultaGerencialOperationCompleted
        End If
        ' Ordered like the blocking call, because InvokeAsync serializes by the name
        ' "CDESC_ConsultaGerencial".
        Me.InvokeAsync("CDESC_ConsultaGerencial", New Object() {wn_registro, wd_inicio, wd_final, wn_loja, wn_codtipo}, Me.CDESC_ConsultaGerencialOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Hands the finished CDESC_ConsultaGerencial reply to subscribers.
    ''' </summary>
    Private Sub OnCDESC_ConsultaGerencialOperationCompleted(ByVal arg As Object)
        If (Not (Me.CDESC_ConsultaGerencialCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CDESC_ConsultaGerencialCompleted(Me, New CDESC_ConsultaGerencialCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking proxy for frmClientesCadastro_Filtrar, which sends an integer filter selector
    ''' together with a filter string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmClientesCadastro_Filtrar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmClientesCadastro_Filtrar(ByVal wn_registro As Integer, ByVal wn_tipofiltro As Integer, ByVal wc_stringfiltro As String) As System.Data.DataTable
        ' Three elements. If wc_stringfiltro is Nothing, its element is omitted, which is not the
        ' same as sending an empty string.
        Dim results() As Object = Me.Invoke("frmClientesCadastro_Filtrar", New Object() {wn_registro, wn_tipofiltro, wc_stringfiltro})
        ' Element 0 cast to DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Delegates with a Nothing userState.
    ''' </summary>
    Public Overloads Sub frmClientesCadastro_FiltrarAsync(ByVal wn_registro As Integer, ByVal wn_tipofiltro As Integer, ByVal wc_stringfiltro As String)
        Me.frmClientesCadastro_FiltrarAsync(wn_registro, wn_tipofiltro, wc_stringfiltro, Nothing)
    End Sub
    
    ''' <summary>
    ''' State-carrying asynchronous overload for frmClientesCadastro_Filtrar.
    ''' </summary>
    Public Overloads Sub frmClientesCadastro_FiltrarAsync(ByVal wn_registro As Integer, ByVal wn_tipofiltro As Integer, ByVal wc_stringfiltro As String, ByVal userState As Object)
        ' The delegate is created lazily.
        If (Me.frmClientesCadastro_FiltrarOperationCompleted Is Nothing) Then
            Me.frmClientesCadastro_FiltrarOperationCompleted = AddressOf Me.OnfrmClientesCadastro_FiltrarOperationCompleted
        End If
        ' Serialized against the frmClientesCadastro_Filtrar Function's parameters, in their
        ' order.
        Me.InvokeAsync("frmClientesCadastro_Filtrar", New Object() {wn_registro, wn_tipofiltro, wc_stringfiltro}, Me.frmClientesCadastro_FiltrarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler that raises frmClientesCadastro_FiltrarCompleted.
    ''' </summary>
    Private Sub OnfrmClientesCadastro_FiltrarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmClientesCadastro_FiltrarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmClientesCadastro_FiltrarCompleted(Me, New frmClientesCadastro_FiltrarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking proxy for buscar_compras_cliente, taking wn_codcliente, wn_top and a date range.
    ''' All five parameters are value types, so every element is always present in the request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/buscar_compras_cliente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function buscar_compras_cliente(ByVal wn_registro As Integer, ByVal wn_codcliente As Integer, ByVal wn_top As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As System.Data.DataTable
        ' Five values, with wd_inicio at index 3 and wd_final at index 4.
        Dim results() As Object = Me.Invoke("buscar_compras_cliente", New Object() {wn_registro, wn_codcliente, wn_top, wd_inicio, wd_final})
        ' The returned table, or Nothing.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Delegates with a Nothing userState.
    ''' </summary>
    Public Overloads Sub buscar_compras_clienteAsync(ByVal wn_registro As Integer, ByVal wn_codcliente As Integer, ByVal wn_top As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date)
        Me.buscar_compras_clienteAsync(wn_registro, wn_codcliente, wn_top, wd_inicio, wd_final, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is only echoed back to the event and is not sent to the server.
    ''' </summary>
    Public Overloads Sub buscar_compras_clienteAsync(ByVal wn_registro As Integer, ByVal wn_codcliente As Integer, ByVal wn_top As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal userState As Object)
        ' One-time callback binding.
        If (Me.buscar_compras_clienteOperationCompleted Is Nothing) Then
            Me.buscar_compras_clienteOperationCompleted = AddressOf Me.Onbuscar_compras_clienteOperationCompleted
        End If
        ' Keeps the five values in the Function's parameter order.
        Me.InvokeAsync("buscar_compras_cliente", New Object() {wn_registro, wn_codcliente, wn_top, wd_inicio, wd_final}, Me.buscar_compras_clienteOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises buscar_compras_clienteCompleted for the finished call.
    ''' </summary>
    Private Sub Onbuscar_compras_clienteOperationCompleted(ByVal arg As Object)
        If (Not (Me.buscar_compras_clienteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent buscar_compras_clienteCompleted(Me, New buscar_compras_clienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking proxy for frmClientes_SalvarCadastro. tbCliente is sent through DataTable's
    ''' built-in XML serialization, which writes its schema and rows and requires a non-empty
    ''' TableName.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmClientes_SalvarCadastro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmClientes_SalvarCadastro(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codusuario As Integer, ByVal tbCliente As System.Data.DataTable) As System.Data.DataTable
        ' Four elements, with the table last at index 3.
        Dim results() As Object = Me.Invoke("frmClientes_SalvarCadastro", New Object() {wn_registro, wn_codigoloja, wn_codusuario, tbCliente})
        ' The server's reply table, cast from element 0.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Delegates with a Nothing userState.
    ''' </summary>
    Public Overloads Sub frmClientes_SalvarCadastroAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codusuario As Integer, ByVal tbCliente As System.Data.DataTable)
        Me.frmClientes_SalvarCadastroAsync(wn_registro, wn_codigoloja, wn_codusuario, tbCliente, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous form of frmClientes_SalvarCadastro, with the table as its fourth argument.
    ''' </summary>
    Public Overloads Sub frmClientes_SalvarCadastroAsync(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codusuario As Integer, ByVal tbCliente As System.Data.DataTable, ByVal userState As Object)
        ' Binds the callback once per instance.
        If (Me.frmClientes_SalvarCadastroOperationCompleted Is Nothing) Then
            Me.frmClientes_SalvarCadastroOperationCompleted = AddressOf Me.OnfrmClientes_SalvarCadastroOperationCompleted
        End If
        ' Ordered to match the synchronous Function.
        Me.InvokeAsync("frmClientes_SalvarCadastro", New Object() {wn_registro, wn_codigoloja, wn_codusuario, tbCliente}, Me.frmClientes_SalvarCadastroOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises frmClientes_SalvarCadastroCompleted with the result.
    ''' </summary>
    Private Sub OnfrmClientes_SalvarCadastroOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmClientes_SalvarCadastroCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmClientes_SalvarCadastroCompleted(Me, New frmClientes_SalvarCadastroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking proxy for frmClientesPerfil_Filtrar. Its first 19 parameters line up by position
    ''' with CDESC_GerarCupom's, except that index 8 is wl_emailcadastrado where that call has
    ''' wl_semcupomvalido. The 20th parameter here is the table tbCategoria, where that call has
    ''' wn_loja.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmClientesPerfil_Filtrar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmClientesPerfil_Filtrar(ByVal wn_registro As Integer, ByVal wn_pessoa As Integer, ByVal wn_sexo As Integer, ByVal wn_ecivil As Integer, ByVal wn_mes As Integer, ByVal wc_messtring As String, ByVal wn_grupo1 As Integer, ByVal wn_grupo2 As Integer, ByVal wl_emailcadastrado As Boolean, ByVal wn_periodocompra As Integer, ByVal wn_marca As Integer, ByVal wn_genero As Integer, ByVal wn_categoria As Integer, ByVal wn_tamanho As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_periodocadastro As Integer, ByVal wd_iniciocadastro As Date, ByVal wd_finalcadastro As Date, ByVal tbCategoria As System.Data.DataTable) As System.Data.DataTable
        ' Twenty elements, with tbCategoria at index 19. Like any DataTable argument, it must have
        ' a TableName before it can be serialized.
        Dim results() As Object = Me.Invoke("frmClientesPerfil_Filtrar", New Object() {wn_registro, wn_pessoa, wn_sexo, wn_ecivil, wn_mes, wc_messtring, wn_grupo1, wn_grupo2, wl_emailcadastrado, wn_periodocompra, wn_marca, wn_genero, wn_categoria, wn_tamanho, wd_inicio, wd_final, wn_periodocadastro, wd_iniciocadastro, wd_finalcadastro, tbCategoria})
        ' Element 0 cast to DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Delegates with a Nothing userState.
    ''' </summary>
    Public Overloads Sub frmClientesPerfil_FiltrarAsync(ByVal wn_registro As Integer, ByVal wn_pessoa As Integer, ByVal wn_sexo As Integer, ByVal wn_ecivil As Integer, ByVal wn_mes As Integer, ByVal wc_messtring As String, ByVal wn_grupo1 As Integer, ByVal wn_grupo2 As Integer, ByVal wl_emailcadastrado As Boolean, ByVal wn_periodocompra As Integer, ByVal wn_marca As Integer, ByVal wn_genero As Integer, ByVal wn_categoria As Integer, ByVal wn_tamanho As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_periodocadastro As Integer, ByVal wd_iniciocadastro As Date, ByVal wd_finalcadastro As Date, ByVal tbCategoria As System.Data.DataTable)
        Me.frmClientesPerfil_FiltrarAsync(wn_registro, wn_pessoa, wn_sexo, wn_ecivil, wn_mes, wc_messtring, wn_grupo1, wn_grupo2, wl_emailcadastrado, wn_periodocompra, wn_marca, wn_genero, wn_categoria, wn_tamanho, wd_inicio, wd_final, wn_periodocadastro, wd_iniciocadastro, wd_finalcadastro, tbCategoria, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same twenty parameters, plus userState.
    ''' </summary>
    Public Overloads Sub frmClientesPerfil_FiltrarAsync(ByVal wn_registro As Integer, ByVal wn_pessoa As Integer, ByVal wn_sexo As Integer, ByVal wn_ecivil As Integer, ByVal wn_mes As Integer, ByVal wc_messtring As String, ByVal wn_grupo1 As Integer, ByVal wn_grupo2 As Integer, ByVal wl_emailcadastrado As Boolean, ByVal wn_periodocompra As Integer, ByVal wn_marca As Integer, ByVal wn_genero As Integer, ByVal wn_categoria As Integer, ByVal wn_tamanho As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_periodocadastro As Integer, ByVal wd_iniciocadastro As Date, ByVal wd_finalcadastro As Date, ByVal tbCategoria As System.Data.DataTable, ByVal userState As Object)
        ' Callback delegate bound on first use.
        If (Me.frmClientesPerfil_FiltrarOperationCompleted Is Nothing) Then
            Me.frmClientesPerfil_FiltrarOperationCompleted = AddressOf Me.OnfrmClientesPerfil_FiltrarOperationCompleted
        End If
        ' Must mirror the array in the blocking call, because serialization follows the
        ' frmClientesPerfil_Filtrar Function.
        Me.InvokeAsync("frmClientesPerfil_Filtrar", New Object() {wn_registro, wn_pessoa, wn_sexo, wn_ecivil, wn_mes, wc_messtring, wn_grupo1, wn_grupo2, wl_emailcadastrado, wn_periodocompra, wn_marca, wn_genero, wn_categoria, wn_tamanho, wd_inicio, wd_final, wn_periodocadastro, wd_iniciocadastro, wd_finalcadastro, tbCategoria}, Me.frmClientesPerfil_FiltrarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises frmClientesPerfil_FiltrarCompleted for subscribers.
    ''' </summary>
    Private Sub OnfrmClientesPerfil_FiltrarOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmClientesPerfil_FiltrarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmClientesPerfil_FiltrarCompleted(Me, New frmClientesPerfil_FiltrarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The only operation here that returns a Boolean instead of a DataTable. The reply element is
    ''' read as xs:boolean.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/frmClientes_VerificarCelularCadastrado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function frmClientes_VerificarCelularCadastrado(ByVal wn_registro As Integer, ByVal wc_fonecelular As String, ByVal wn_codcliente As Integer) As Boolean
        ' Three elements: wn_registro, the phone string and wn_codcliente, in that order.
        Dim results() As Object = Me.Invoke("frmClientes_VerificarCelularCadastrado", New Object() {wn_registro, wc_fonecelular, wn_codcliente})
        ' Unlike the DataTable casts, this converts to a value type. A Nothing here would become
        ' False rather than staying Nothing.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Delegates with a Nothing userState.
    ''' </summary>
    Public Overloads Sub frmClientes_VerificarCelularCadastradoAsync(ByVal wn_registro As Integer, ByVal wc_fonecelular As String, ByVal wn_codcliente As Integer)
        Me.frmClientes_VerificarCelularCadastradoAsync(wn_registro, wc_fonecelular, wn_codcliente, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous form of the Boolean-returning check.
    ''' </summary>
    Public Overloads Sub frmClientes_VerificarCelularCadastradoAsync(ByVal wn_registro As Integer, ByVal wc_fonecelular As String, ByVal wn_codcliente As Integer, ByVal userState As Object)
        ' Lazily binds the completion delegate.
        If (Me.frmClientes_VerificarCelularCadastradoOperationCompleted Is Nothing) Then
            Me.frmClientes_VerificarCelularCadastradoOperationCompleted = AddressOf Me.OnfrmClientes_VerificarCelularCadastradoOperationCompleted
        End If
        ' Ordered as in the synchronous Function.
        Me.InvokeAsync("frmClientes_VerificarCelularCadastrado", New Object() {wn_registro, wc_fonecelular, wn_codcliente}, Me.frmClientes_VerificarCelularCadastradoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises frmClientes_VerificarCelularCadastradoCompleted. The boxed Boolean is carried inside
    ''' invokeArgs.Results.
    ''' </summary>
    Private Sub OnfrmClientes_VerificarCelularCadastradoOperationCompleted(ByVal arg As Object)
        If (Not (Me.frmClientes_VerificarCelularCadastradoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent frmClientes_VerificarCelularCadastradoCompleted(Me, New frmClientes_VerificarCelularCadastradoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
