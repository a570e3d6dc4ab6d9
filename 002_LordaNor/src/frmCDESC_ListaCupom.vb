' Lists discount coupons loaded from the server and lets the user either pick one or create, edit
' and toggle coupons, depending on the shared stCashBack state. On load, carregar_dataset builds a
' batch of table requests, fetches them through the local service or the SOAP client depending on
' wc_tipoacesso, and binds the results to the grid. The navbar handlers all read the focused grid
' row through wn_linhadev and write their outcome into stCashBack. Editing is only allowed for
' active coupons that cupom_em_uso reports as unused, and status changes are sent to the server
' before the local row is changed.
Imports DevExpress.XtraEditors
Public Class frmCDESC_ListaCupom
    Public dsTabelas As New DataSet
    Private Sub frmCDESC_ListaCupom_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failed load closes the form at once, so the navbar setup below only runs when every
        ' table and the configuration checks passed.
        If carregar_dataset() = False Then Dispose() : Exit Sub
        GridView1.ActiveFilterString = "[ativo] = true"
        'DEFINIR VISIBILIDADE NAVBAR 
        If VariaveisPublicas.stCashBack.selecionacupom Then
            navSelecionar.Visible = True
            navCriar.Visible = False
            navEditar.Visible = False
            navStatus.Visible = False
        Else
            navSelecionar.Visible = False
            navCriar.Visible = True
            navEditar.Visible = True
            navStatus.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Returns False, after showing a message, when the request fails, returns no tables, has no
    ''' SMS user or password in cb_parametros, or has no cb_tipomensagem row for the current
    ''' codtipocashcupom.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        Dim tb_Aux As New dsApoio.TabelasSelectDataTable
        inserir_pedido_select(tb_Aux, "cb_parametros", "cb_parametros", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tb_Aux, "cb_tipomensagem", "cb_tipomensagem", "*", "cod_tipo", VariaveisPublicas.stCashBack.codtipocashcupom, "", 0, "codigo", "", "")
        inserir_pedido_select(tb_Aux, "marca", "marca", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tb_Aux, "categoria", "categoria", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tb_Aux, "status_geral", "status_geral", "*", "", 0, "", 0, "codigo", "", "")
        'Tabela principal
        Select Case VariaveisPublicas.stCashBack.codtipocashcupom
            Case 2
                inserir_pedido_select(tb_Aux, "cb_cupomdesconto", "cb_cupomdesconto", "*", "cupomreais", 0, "", 0, "codigo", "", "")
            Case 3
                inserir_pedido_select(tb_Aux, "cb_cupomdesconto", "cb_cupomdesconto", "*", "cupomreais", 1, "", 0, "codigo", "", "")
        End Select


        dsTabelas.Tables.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, tb_Aux)
            Else
                Dim x As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                x = criar_obj_web(0)
                dsTabelas = x.carrega_lista_tabelas(wn_wregcliente, tb_Aux)
            End If
            fechar_aguardando()
            If dsTabelas.Tables.Count = 0 Then erro_comum("Não foi possível carregar tabelas do Servidor.") : Return False
            ' Only the first cb_parametros row is checked, so that table must come back with at
            ' least one row.
            If dsTabelas.Tables("cb_parametros").Rows(0)("usuario") = "" Or dsTabelas.Tables("cb_parametros").Rows(0)("senha") = "" Then mensagem("Atenção!", "Conta para envio de SMS não configurada.") : Return False
            If dsTabelas.Tables("cb_tipomensagem").Rows.Count = 0 Then mensagem("Atenção!", "Não existe mensagem para início de contato com o cliente cadastrada.") : Return False

            ' Bindings are set only after all checks pass, so a rejected load leaves the grid
            ' unbound.
            CbcupomdescontoBindingSource.DataSource = dsTabelas.Tables("cb_cupomdesconto")
            MarcaBindingSource.DataSource = dsTabelas.Tables("marca")
            CategoriaBindingSource.DataSource = dsTabelas.Tables("categoria")
            StatusgeralBindingSource.DataSource = dsTabelas.Tables("status_geral")
            CbtipomensagemBindingSource.DataSource = dsTabelas.Tables("cb_tipomensagem")
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub


        ' The confirmation flag and the coupon's message type, discount, validity days and code
        ' are placed in stCashBack before the form is disposed.
        stCashBack.confirma = True

        With dsTabelas.Tables("cb_cupomdesconto").Rows(wn_linhadev(GridView1))
            stCashBack.codigomensagem = .Item("cod_tipomsg")
            stCashBack.percentualcupom = .Item("desconto")
            stCashBack.validadecupom = .Item("validadedias")
            stCashBack.codigocupom = .Item("codigo")
        End With
        Dispose()

    End Sub

    Private Sub navCriar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCriar.LinkClicked
        ' A zero code is passed to the coupon dialog for creation, while editing passes the
        ' selected coupon's code through the same field.
        stCashBack.codigo = 0
        frmCDESC_CriarCupom.ShowDialog()
    End Sub

    Private Sub navEditar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEditar.LinkClicked


        If linha_valida(GridView1) = False Then Exit Sub


        ' Inactive coupons are rejected before the server is asked whether the coupon is in use.
        If dsTabelas.Tables("cb_cupomdesconto").Rows(wn_linhadev(GridView1)).Item("ativo") = False Then mensagem("Atenção!", "Cupons invativos não podem ser alterados.") : Exit Sub
        stCashBack.codigo = dsTabelas.Tables("cb_cupomdesconto").Rows(wn_linhadev(GridView1)).Item("codigo")
        'VERIFICA SE CUPOM ESTÁ EM USO 
        If cupom_em_uso(stCashBack.codigo) Then Exit Sub


        frmCDESC_CriarCupom.ShowDialog()
    End Sub

    ''' <summary>
    ''' Returns True to block the edit when the server lists the coupon as in use or the call
    ''' throws; an empty or missing result shows an error but returns False, so the edit still goes
    ''' ahead.
    ''' </summary>
    Public Function cupom_em_uso(ByVal wn_codigo As Integer) As Boolean
        cupom_em_uso = False
        Dim tb_retorno As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tb_retorno = WebServiceLocal.CDESC_CupomEmUso(wn_wregcliente, wn_codigo)
            Else
                Dim x As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                x = criar_obj_web(0)
                tb_retorno = x.CDESC_CupomEmUso(wn_wregcliente, wn_codigo)
            End If
            fechar_aguardando()
            If tb_Vazia(tb_retorno) Then erro_comum("Não foi possível carregar tabelas do Servidor.") : Return False
            If tb_retorno.Rows.Count > 0 Then mensagem("Atenção!", "Este cupom está em uso, não pode ser alterado.") : Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return True
        End Try
    End Function

    Private Sub navStatus_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navStatus.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        Dim wc_msg As String
        Dim estado As Boolean
        Dim wn_codigo As Integer

        With dsTabelas.Tables("cb_cupomdesconto").Rows(wn_linhadev(GridView1))
            estado = .Item("ativo")
            wn_codigo = .Item("codigo")
        End With
        ' The new status is the inverse of the row's current ativo value and is computed before
        ' the user confirms.
        estado = Not (estado)
        If confirma("Status", "Confirma alteração do status do cupom ?") = False Then Exit Sub
        Dim tb_retaguarda As New DataTable("tabelas")
        Dim tb_campos As New DataTable("campos")
        ' The tables list holds one update of cb_cupomdesconto keyed by codigo, and the fields
        ' list holds one Bit field ativo carrying the new status.
        tabelas_IUD_criar(tb_retaguarda, tb_campos)

        tabelas_IUD_inserirtabela(tb_retaguarda, "update", "cb_cupomdesconto", "codigo", wn_codigo)
        tabelas_IUD_inserircampo(tb_campos, "cb_cupomdesconto", "ativo", "Bit", 0, Today, "", 0, estado)
        ' vf only records whether the service call threw; a rejection by the server comes back in
        ' row 0 of tb_retorno as vf and mensagem.
        Dim vf As Boolean = True
        Dim tb_retorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb_retorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tb_retaguarda, tb_campos, "", "", 0)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim x As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                x = criar_obj_web(0)
                tb_retorno = x.atualizar_tabelas_padrao(wn_wregcliente, tb_retaguarda, tb_campos, "", "", 0)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If vf = False Then mensagem("Atenção!", "Não foi possível conectar Servidor.") : Exit Sub

        If tb_retorno.Rows(0)!vf = False Then erro_comum(tb_retorno.Rows(0)!mensagem) : Exit Sub

        ' The local row changes only after the server accepts the update; under the "[ativo] =
        ' true" filter, a coupon set inactive then leaves the grid.
        With dsTabelas.Tables("cb_cupomdesconto").Rows(wn_linhadev(GridView1))
            .Item("ativo") = estado
        End With
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closes without setting stCashBack.confirma.
        Dispose()
    End Sub
End Class
