''' <summary>
''' Lets the user search customers by CPF, CNPJ or partial name, or list them with no filter, and
''' then pick, edit, delete, print or act on the highlighted row. On load it fetches lookup tables
''' and an initial customer table, using either WebServiceLocal or a SOAP client depending on
''' wc_tipoacesso. Each later search in busca_cliente replaces tbClientes with the filtered result.
''' Every row action reads the current grid row from tbClientes through wn_linhadev, and all of them
''' except selection refuse rows flagged exclusaoLGPD. The shared stCliente structure carries data
''' both ways: the caller's nomeform decides which links appear, and codigo and nome are passed on
''' to the next form.
''' </summary>
Public Class frmClientesCadastro

    ''' <summary>
    ''' dsTabelas holds the lookup tables under the names given in carregar_dataset; tbClientes is
    ''' what the grid actually shows, and each search replaces it wholesale.
    ''' </summary>
    Public dsTabelas As New DataSet
    Public tbClientes As New DataTable

    Private Sub frmClientesCadastro_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The saved grid layout is keyed by the form name, the same key the save and delete layout
        ' buttons use.
        Call carregar_layout_grid(GridView1, Me.Name)

        ' If loading fails the form disposes itself. Otherwise the filter starts on option 1 with
        ' only the CPF frame visible, matching case 1 of optFIltro_SelectedIndexChanged.
        If carregar_dataset() = False Then
            Me.Dispose()
        Else
            txtCPF.Text = ""
            txtCNPJ.Text = ""
            txtNome.Text = ""

            optFIltro.EditValue = 1
            fraCPF.Visible = True
            fraCNPJ.Visible = False
            fraNome.Visible = False
        End If

        ' The calling form writes its name into stCliente.nomeform before opening this one. From
        ' frmInicial the maintenance links are shown; from the two picking forms only Selecionar
        ' is. Any other name leaves the links as the designer set them.
        Select Case stCliente.nomeform
            Case "frmInicial"
                navSelecionar.Visible = False
                navIncluir.Visible = True
                NavAlterar.Visible = True
                NavExcluir.Visible = True
                navCompras.Visible = True
                navImprimir.Visible = True
                navBloqueioSMS.Visible = True
            Case "frmSacolaCliente"
                navSelecionar.Visible = True
                navIncluir.Visible = False
                NavAlterar.Visible = False
                NavExcluir.Visible = False
                navCompras.Visible = False
                navImprimir.Visible = False
                navBloqueioSMS.Visible = False
            Case "frmCB_Administrar"
                navSelecionar.Visible = True
                navIncluir.Visible = False
                NavAlterar.Visible = False
                NavExcluir.Visible = False
                navCompras.Visible = False
                navImprimir.Visible = False
                navBloqueioSMS.Visible = False
        End Select
    End Sub


    ''' <summary>
    ''' Returns True only when the request succeeds, returns at least one table and
    ''' clientes_configura has a first row. Every failure path shows erro_comum and returns False.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        Dim tb As New dsApoio.TabelasSelectDataTable

        ' Each call describes one table to fetch into tb. The third argument is the name under
        ' which the result is read back from dsTabelas, so the loja table is requested a second
        ' time as todasloja with just codigo and fantasia.
        Call inserir_pedido_select(tb, "clientes_configura", "clientes_configura", "*", "", 0, "", 0, "codigo", "", "")
        Call inserir_pedido_select(tb, "clientes_grupo1", "clientes_grupo1", "*", "", 0, "", 0, "descricao", "", "")
        Call inserir_pedido_select(tb, "clientes_grupo2", "clientes_grupo2", "*", "", 0, "", 0, "descricao", "", "")
        Call inserir_pedido_select(tb, "clientes_ecivil", "clientes_ecivil", "*", "", 0, "", 0, "codigo", "", "")
        Call inserir_pedido_select(tb, "clientes_pessoa", "clientes_pessoa", "*", "", 0, "", 0, "codigo", "", "")
        Call inserir_pedido_select(tb, "a_sexo", "a_sexo", "*", "", 0, "", 0, "codigo", "", "")
        Call inserir_pedido_select(tb, "a_estado", "a_estado", "*", "", 0, "", 0, "codigo", "", "")
        Call inserir_pedido_select(tb, "clientes", "clientes", "*", "codigo", 0, "", 0, "codigo", "", "")
        Call inserir_pedido_select(tb, "loja", "loja", "codigo", "codigo", 1, "", 0, "codigo", "", "")
        Call inserir_pedido_select(tb, "loja", "todasloja", "codigo,fantasia", "", 0, "", 0, "codigo", "", "")
        Call inserir_pedido_select(tb, "status_geral", "status_geral", "*", "", 0, "", 0, "codigo", "", "")
        Call inserir_pedido_select(tb, "digital_parametros", "digital_parametros", "pastacrediario", "", 0, "", 0, "", "", "")


        ' Clearing first means a reload that throws before the reassignment leaves empty tables
        ' rather than the previous ones.
        dsTabelas.Tables.Clear()
        tbClientes.Rows.Clear()
        Try
            Call exibir_aguardando()
            ' Both branches send the same tb and the same clientes query; only the transport
            ' differs.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, tb)
                tbClientes = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "clientes", "codigo", "codigo", 0)
            Else
                Dim svc As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                svc = criar_obj_web(0)
                dsTabelas = svc.carrega_lista_tabelas(wn_wregcliente, tb)
                tbClientes = svc.carrega_cadastro_padrao_int(wn_wregcliente, "clientes", "codigo", "codigo", 0)
            End If
            Call fechar_aguardando()

            ' A DataSet with no tables at all is treated as a server failure.
            If dsTabelas.Tables.Count = 0 Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ClientesBindingSource.DataSource = dsTabelas.Tables("clientes")
            Clientesgrupo1BindingSource.DataSource = dsTabelas.Tables("clientes_grupo1")
            Clientesgrupo2BindingSource.DataSource = dsTabelas.Tables("clientes_grupo2")
            ClientespessoaBindingSource.DataSource = dsTabelas.Tables("clientes_pessoa")
            ClientesecivilBindingSource.DataSource = dsTabelas.Tables("clientes_ecivil")
            AsexoBindingSource.DataSource = dsTabelas.Tables("a_sexo")
            LojaBindingSource.DataSource = dsTabelas.Tables("todasloja")
            StatusgeralBindingSource.DataSource = dsTabelas.Tables("status_geral")
            ' This later assignment replaces the one made from the dsTabelas clientes table above,
            ' so the grid ends up bound to tbClientes.
            ClientesBindingSource.DataSource = tbClientes

            ' The captions of the two group columns come from the first clientes_configura row. If
            ' that table has no rows, the lookup throws and the Catch returns False.
            GridView1.Columns("codgrupo1").Caption = dsTabelas.Tables("clientes_configura").Rows(0).Item("descricaogrupo1")
            GridView1.Columns("codgrupo2").Caption = dsTabelas.Tables("clientes_configura").Rows(0).Item("descricaogrupo2")

            Return True
        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Option values 1, 2 and 3 each show one input frame and focus its box. The same values drive
    ''' validation in consiste_campos and the filter chosen in busca_cliente.
    ''' </summary>
    Private Sub optFIltro_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optFIltro.SelectedIndexChanged
        Select Case optFIltro.EditValue
            Case 1
                fraCPF.Visible = True
                fraCNPJ.Visible = False
                fraNome.Visible = False
                txtCPF.Focus()
            Case 2
                fraCPF.Visible = False
                fraCNPJ.Visible = True
                fraNome.Visible = False
                txtCNPJ.Focus()
            Case 3
                fraCPF.Visible = False
                fraCNPJ.Visible = False
                fraNome.Visible = True
                txtNome.Focus()
        End Select
    End Sub


    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        busca_cliente(1)
    End Sub

    ''' <summary>
    ''' Character 13 is Enter. All three boxes run the same filtered search, and the text used
    ''' follows optFIltro rather than the box that raised the event.
    ''' </summary>
    Private Sub txtCPF_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCPF.KeyPress
        If e.KeyChar = Convert.ToChar(13) Then
            busca_cliente(1)
        End If
    End Sub

    Private Sub txtCNPJ_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCNPJ.KeyPress
        If e.KeyChar = Convert.ToChar(13) Then
            busca_cliente(1)
        End If
    End Sub

    Private Sub txtNome_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNome.KeyPress
        If e.KeyChar = Convert.ToChar(13) Then
            busca_cliente(1)
        End If
    End Sub


    ''' <summary>
    ''' This button runs the unfiltered search, which is sent to the server as type 4 with an empty
    ''' filter.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        busca_cliente(2)
    End Sub


    ''' <summary>
    ''' Type 1 validates the input, then sends the optFIltro value with the matching box text; any
    ''' other type sends 4 with an empty string. For example, option 3 with txtNome " Ana " is
    ''' trimmed by consiste_campos and sent as type 3 with filter "Ana".
    ''' </summary>
    Public Function busca_cliente(ByVal wn_tipobusca As Integer) As Boolean
        Dim wc_filtro As String = ""
        Dim wn_tipo As Integer

        If wn_tipobusca = 1 Then
            If consiste_campos() = False Then
                Return False
            End If

            Select Case optFIltro.EditValue
                Case 1
                    wc_filtro = txtCPF.Text
                Case 2
                    wc_filtro = txtCNPJ.Text
                Case 3
                    wc_filtro = txtNome.Text
            End Select
        End If

        ' For type 1, wn_tipo is the same optFIltro value that chose the box, so the server gets a
        ' filter type that matches the text.
        If wn_tipobusca = 1 Then
            wn_tipo = optFIltro.EditValue
        Else
            wn_tipo = 4
        End If

        Try
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbClientes = WebServiceLocal.frmClientesCadastro_Filtrar(wn_wregcliente, wn_tipo, wc_filtro)
            Else
                Dim svc As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                svc = criar_obj_web(0)
                tbClientes = svc.frmClientesCadastro_Filtrar(wn_wregcliente, wn_tipo, wc_filtro)
            End If
            ' Closing the wait screen before the checks keeps it from staying open on the error
            ' path; the Catch closes it as well when the call throws.
            Call fechar_aguardando()

            ' An empty result is reported as a failure. The grid is still rebound, since
            ' tbClientes has already been replaced.
            If tb_Vazia(tbClientes) Then
                ClientesBindingSource.DataSource = tbClientes
                Call erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            ClientesBindingSource.DataSource = tbClientes

            Return True
        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Trims the three boxes in place, so the search then reads trimmed text, and checks only the
    ''' box for the selected option. CPF and CNPJ just need to be non-empty, while a name needs at
    ''' least 3 characters, so "Al" is rejected.
    ''' </summary>
    Public Function consiste_campos() As Boolean
        txtCPF.Text = Trim(txtCPF.Text)
        txtCNPJ.Text = Trim(txtCNPJ.Text)
        txtNome.Text = Trim(txtNome.Text)

        Select Case optFIltro.EditValue
            Case 1
                If txtCPF.Text = "" Then
                    Call mensagem("Atenção!", "Informe o CPF.")
                    txtCPF.Focus()
                    Return False
                End If
            Case 2
                If txtCNPJ.Text = "" Then
                    Call mensagem("Atenção!", "Informe o CNPJ.")
                    txtCNPJ.Focus()
                    Return False
                End If
            Case 3
                If txtNome.Text = "" Then
                    Call mensagem("Atenção!", "Informe parte do nome do cliente.")
                    txtNome.Focus()
                    Return False
                End If
                If Len(txtNome.Text) < 3 Then
                    Call mensagem("Atenção!", "Informe pelo menos 3 caracteres de parte do nome do cliente.")
                    txtNome.Focus()
                    Return False
                End If
        End Select

        Return True
    End Function


    ''' <summary>
    ''' Selection passes codigo and nome back through stCliente and sets confirma, so the calling
    ''' form can tell a pick from a plain close.
    ''' </summary>
    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub

        stCliente.codigo = tbClientes.Rows(wn_linhadev(GridView1)).Item("codigo")
        stCliente.nome = tbClientes.Rows(wn_linhadev(GridView1)).Item("nome")
        stCliente.confirma = True
        Me.Dispose()
    End Sub

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' Codigo is reset to 0 before frmCadastroCliente opens, unlike Alterar, which passes the
        ' row's codigo. Nomeform records this form as the caller.
        stCliente.codigo = 0
        stCliente.sovisualizar = False
        stCliente.nomeform = Me.Name
        frmCadastroCliente.ShowDialog()
    End Sub

    Private Sub NavAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavAlterar.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub

        ' stCliente.codigo is written before the LGPD check, so it changes even when the edit is
        ' refused.
        stCliente.codigo = tbClientes.Rows(wn_linhadev(GridView1)).Item("codigo")
        If tbClientes.Rows(wn_linhadev(GridView1)).Item("exclusaoLGPD") = True Then
            Call erro_comum("Cliente solicitou exclusão de acordo com a LGPD.")
            Exit Sub
        End If

        stCliente.sovisualizar = False
        stCliente.nomeform = Me.Name
        frmCadastroCliente.ShowDialog()
    End Sub

    Private Sub NavExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavExcluir.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub

        stCliente.codigo = tbClientes.Rows(wn_linhadev(GridView1)).Item("codigo")
        If tbClientes.Rows(wn_linhadev(GridView1)).Item("exclusaoLGPD") = True Then
            Call erro_comum("Cliente solicitou exclusão de acordo com a LGPD. CPF/CNPJ deve ser mantido para evitar novo cadastro.")
            Exit Sub
        End If

        ' Deletion is handed to excluir_registro with the row index, the clientes table, key field
        ' codigo, name field nome and the grid.
        Call excluir_registro(tbClientes, wn_linhadev(GridView1), "clientes", "codigo", "nome", GridView1, True)
    End Sub

    Private Sub navCompras_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCompras.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub

        stCliente.codigo = tbClientes.Rows(wn_linhadev(GridView1)).Item("codigo")
        If tbClientes.Rows(wn_linhadev(GridView1)).Item("exclusaoLGPD") = True Then
            Call erro_comum("Cliente solicitou exclusão de acordo com a LGPD. Nenhum consulta pode ser feita para esse CPF/CNPJ.")
            Exit Sub
        End If

        stCliente.codigo = tbClientes.Rows(wn_linhadev(GridView1)).Item("codigo")
        stCliente.nome = tbClientes.Rows(wn_linhadev(GridView1)).Item("nome")
        ' The purchase search range is set from primeiro_dia and ultimo_dia of Today, and
        ' consultacompracontrato is cleared before frmBuscaComprasCliente opens.
        stCliente.iniciobuscacompa = primeiro_dia(Today)
        stCliente.finalbuscacompa = ultimo_dia(Today)
        stCliente.consultacompracontrato = False
        frmBuscaComprasCliente.ShowDialog()
    End Sub

    ''' <summary>
    ''' Toggles bloqueiosms. The confirmation text depends on the current value, and the inverted
    ''' value is sent as a one-field update of clientes keyed by codigo. For example, a row with
    ''' bloqueiosms True asks to release the block and sends False.
    ''' </summary>
    Private Sub navBloqueioSMS_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navBloqueioSMS.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        If tbClientes.Rows(wn_linhadev(GridView1)).Item("exclusaoLGPD") = True Then
            Call erro_comum("Cliente solicitou exclusão de acordo com a LGPD. CPF/CNPJ com bloqueio para SMS.")
            Exit Sub
        End If

        Dim wn_codgigo As Integer = tbClientes.Rows(wn_linhadev(GridView1)).Item("codigo")
        Dim wl_bloqueiosms As Boolean = tbClientes.Rows(wn_linhadev(GridView1)).Item("bloqueiosms")
        Dim wc_mensagem As String = ""

        If wl_bloqueiosms Then
            wc_mensagem = "Deseja liberar o Bloqueio de SMS para o cliente ?"
        Else
            wc_mensagem = "Deseja bloquear o cliente para comunicações por SMS ?"
        End If

        If confirma("SMS", wc_mensagem) = False Then Exit Sub

        wl_bloqueiosms = Not wl_bloqueiosms
        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")

        Call tabelas_IUD_criar(tbtabelas, tbcampos)
        Call tabelas_IUD_inserirtabela(tbtabelas, "update", "clientes", "codigo", wn_codgigo)
        Call tabelas_IUD_inserircampo(tbcampos, "clientes", "bloqueiosms", "Bit", 0, Today, "", 0, wl_bloqueiosms)

        Dim wl_conecta As Boolean = True
        Dim bntabelapadrao As New DataTable

        ' The inner Try turns any exception into wl_conecta False, and the Finally closes the wait
        ' screen on every path.
        If wc_tipoacesso = "D" Then
            Try
                Try
                    Call exibir_aguardando()
                    bntabelapadrao = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbtabelas, tbcampos, "", "", 0)
                Catch ex As Exception
                    wl_conecta = False
                End Try
            Finally
                Call fechar_aguardando()
            End Try
        Else
            Try
                Try
                    Call exibir_aguardando()
                    Dim svc As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    svc = criar_obj_web(0)
                    bntabelapadrao = svc.atualizar_tabelas_padrao(wn_wregcliente, tbtabelas, tbcampos, "", "", 0)
                Catch ex As Exception
                    wl_conecta = False
                End Try
            Finally
                Call fechar_aguardando()
            End Try
        End If

        If wl_conecta = False Then
            Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server reports its result in the first returned row: vf False means the update was
        ' refused, and mensagem carries the text shown to the user.
        If bntabelapadrao.Rows(0).Item("vf") = False Then
            Call erro_comum(bntabelapadrao.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' The local row changes only after the server confirms. AcceptChanges then keeps the row
        ' from being marked as modified.
        tbClientes.Rows(wn_linhadev(GridView1)).Item("bloqueiosms") = wl_bloqueiosms
        tbClientes.Rows(wn_linhadev(GridView1)).AcceptChanges()
    End Sub

    Private Sub navDigital_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDigital.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub

        If tbClientes.Rows(wn_linhadev(GridView1)).Item("exclusaoLGPD") = True Then
            Call erro_comum("Cliente solicitou exclusão de acordo com a LGPD. Cadastro não pode ser utilizado.")
            Exit Sub
        End If

        ' The pastacrediario value loaded with the other tables must be non-blank before the
        ' document form opens.
        If Trim(dsTabelas.Tables("digital_parametros").Rows(0).Item("pastacrediario")) = "" Then
            Call mensagem("Digital On-Line", "Pasta on-line para documentos do Cliente não configurada.")
            Exit Sub
        End If

        If linha_valida(GridView1) = False Then Exit Sub

        ' Codigo and nome are read from the current row only after the LGPD and folder checks have
        ' passed.
        With tbClientes.Rows(wn_linhadev(GridView1))
            stCliente.codigo = .Item("codigo")
            stCliente.nome = .Item("nome")
        End With

        stDigital.so_exibir = False
        stDigital.pagar_ou_funcionario = "C"
        ' Disposing the default instance first makes VB create a fresh frmDigitalPagar for this
        ' dialog instead of showing an earlier one.
        frmDigitalPagar.Dispose()
        frmDigitalPagar.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Printing is skipped when tbClientes has no rows.
        If tbClientes.Rows.Count = 0 Then Exit Sub

        Call botao_imprimir(GridControl1, GridView1, "Lista Clientes", True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        Call salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    ''' <summary>
    ''' Deletes the saved layout stored under this form's name, the key that loading and saving also
    ''' use.
    ''' </summary>
    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        Call excluir_layout_grid(Me.Name, True)
    End Sub

End Class
