' Loads lookup tables and the customer list from a server, lets the user search customers by CPF,
' CNPJ, partial name or contract number, and opens dialogs to add, edit or manage a customer's
' store contracts. Load calls carregar_dataset, which fills dsTabelas and tbClientes and binds
' them. Changing the filter option switches which input frame is visible. Pressing Enter or a
' search button runs busca_cliente, which replaces tbClientes and rebinds ClientesBindingSource.
' Every server call goes through WebServiceLocal when wc_tipoacesso is "D", otherwise through the
' SOAP client returned by criar_obj_web(0), and the dialogs exchange data with this form through
' the shared stCliente fields.
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI

Partial Public Class frmClientesCrediario
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The grid layout is restored before any data arrives. If loading fails the form is disposed
    ''' and the handler exits, so none of the default filter setup runs; otherwise the form starts
    ''' on filter 1 (CPF) with all inputs cleared.
    ''' </summary>
    Private Sub frmClientesCrediario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(GridView1, Me.Name)
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        txtCPF.Text = ""
        txtCNPJ.Text = ""
        txtNome.Text = ""
        txtContrato.Text = ""

        optFIltro.EditValue = 1
        fraCPF.Visible = True
        fraCNPJ.Visible = False
        fraNome.Visible = False
        fraContrato.Visible = False

        liberar_bloquear_botoes_ribbon(RibbonControl1)

    End Sub

    ''' <summary>
    ''' Focus is set here rather than in Load because a control can only take focus once the form is
    ''' visible.
    ''' </summary>
    Private Sub frmClientesCrediario_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        txtCPF.Focus()
    End Sub

    ''' <summary>
    ''' Queues one select request per lookup table in ts, fetches them all in a single server call,
    ''' then fetches the customer list and binds everything. Returns False when the server returns
    ''' no tables or when any step throws, including a missing table or an empty configuration table
    ''' read below.
    ''' </summary>
    Public Function carregar_dataset() As Boolean

        'TABELAS SELECT
        Dim ts As New dsApoio.TabelasSelectDataTable

        ' The second argument is the name under which each result table is later read from
        ' dsTabelas, so it must match the lookups below.
        inserir_pedido_select(ts, "clientes_configura", "clientes_configura", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(ts, "clientes_grupo1", "clientes_grupo1", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(ts, "clientes_grupo2", "clientes_grupo2", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(ts, "clientes_ecivil", "clientes_ecivil", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(ts, "clientes_pessoa", "clientes_pessoa", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(ts, "a_sexo", "a_sexo", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(ts, "a_estado", "a_estado", "*", "", 0, "", 0, "codigo", "", "")
        ' The loja table is requested twice under different result names; the grid's store lookup
        ' binds to the "todasloja" result.
        inserir_pedido_select(ts, "loja", "loja", "codigo", "deposito", 1, "", 0, "codigo", "", "")
        inserir_pedido_select(ts, "loja", "todasloja", "codigo,fantasia", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(ts, "clientes_statuscrediario", "clientes_statuscrediario", "*", "", 0, "", 0, "", "", "")
        inserir_pedido_select(ts, "digital_parametros", "digital_parametros", "pastacrediario", "", 0, "", 0, "", "", "")
        inserir_pedido_select(ts, "cred_parametros", "cred_parametros", "*", "", 0, "", 0, "", "", "")
        inserir_pedido_select(ts, "status_geral", "status_geral", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(ts, "usuario", "usuario", "codigo,descricao", "", 0, "", 0, "codigo", "", "")

        ' Earlier results are discarded before the fetch, so a failed reload never leaves old
        ' lookup data bound.
        dsTabelas.Tables.Clear()
        tbClientes.Rows.Clear()

        Try
            exibir_aguardando()

            ' Access mode "D" uses the local service object; any other mode goes through the SOAP
            ' client.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, ts)
                tbClientes = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "clientes", "codigo", "codigo", 0)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dsTabelas = ws.carrega_lista_tabelas(wn_wregcliente, ts)
                tbClientes = ws.carrega_cadastro_padrao_int(wn_wregcliente, "clientes", "codigo", "codigo", 0)
            End If

            ' The wait indicator is closed on the success path here and in the Catch block, so it
            ' never stays open after an error.
            fechar_aguardando()
            ' Only an entirely empty dataset is treated as failure; a single missing table instead
            ' surfaces as an exception from the lines below.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Clientesgrupo1BindingSource.DataSource = dsTabelas.Tables("clientes_grupo1")
            Clientesgrupo2BindingSource.DataSource = dsTabelas.Tables("clientes_grupo2")
            ClientespessoaBindingSource.DataSource = dsTabelas.Tables("clientes_pessoa")
            ClientesecivilBindingSource.DataSource = dsTabelas.Tables("clientes_ecivil")
            AsexoBindingSource.DataSource = dsTabelas.Tables("a_sexo")
            LojaBindingSource.DataSource = dsTabelas.Tables("todasloja")
            ClientesstatuscrediarioBindingSource.DataSource = dsTabelas.Tables("clientes_statuscrediario")
            StatusgeralBindingSource.DataSource = dsTabelas.Tables("status_geral")
            UsuarioBindingSource.DataSource = dsTabelas.Tables("usuario")


            ClientesBindingSource.DataSource = tbClientes

            ' Group column captions come from the first row of clientes_configura; an empty table
            ' throws here and the load returns False.
            GridView1.Columns("codgrupo1").Caption = dsTabelas.Tables("clientes_configura").Rows(0).Item("descricaogrupo1")
            GridView1.Columns("codgrupo2").Caption = dsTabelas.Tables("clientes_configura").Rows(0).Item("descricaogrupo2")

            stDigital.arquivosonline = True
            ' The crediário folder from the first digital_parametros row is stored in stDigital
            ' for use elsewhere in the program.
            stDigital.pasta_google = dsTabelas.Tables("digital_parametros").Rows(0).Item("pastacrediario")

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Options 1, 2, 3 and 5 each show only their own input frame and focus it. Value 4 is not an
    ''' option here because busca_cliente sends it for the second search button. Any other value
    ''' leaves the frames as they are.
    ''' </summary>
    Private Sub optFIltro_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optFIltro.SelectedIndexChanged

        Select Case optFIltro.EditValue

            Case 1

                fraCPF.Visible = True
                fraCNPJ.Visible = False
                fraNome.Visible = False
                fraContrato.Visible = False
                txtCPF.Focus()

            Case 2

                fraCPF.Visible = False
                fraCNPJ.Visible = True
                fraNome.Visible = False
                fraContrato.Visible = False
                txtCNPJ.Focus()

            Case 3

                fraCPF.Visible = False
                fraCNPJ.Visible = False
                fraNome.Visible = True
                fraContrato.Visible = False
                txtNome.Focus()

            Case 5

                fraCPF.Visible = False
                fraCNPJ.Visible = False
                fraNome.Visible = False
                fraContrato.Visible = True
                txtContrato.Focus()

        End Select

    End Sub

    ''' <summary>
    ''' Runs the filtered search, the same call that Enter makes in any of the four inputs.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        busca_cliente(1)
    End Sub


    ''' <summary>
    ''' Each input triggers the same search; busca_cliente reads whichever box matches the selected
    ''' option, not the box that raised the event.
    ''' </summary>
    Private Sub txtCPF_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCPF.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            busca_cliente(1)
        End If
    End Sub

    Private Sub txtCNPJ_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCNPJ.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            busca_cliente(1)
        End If
    End Sub

    Private Sub txtNome_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNome.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            busca_cliente(1)
        End If
    End Sub

    Private Sub txtContrato_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtContrato.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            busca_cliente(1)
        End If
    End Sub

    ''' <summary>
    ''' Runs search type 2, which skips validation and sends filter 4 with empty text.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        busca_cliente(2)
    End Sub

    ''' <summary>
    ''' Type 1 validates the inputs and sends the selected option with its box's text, e.g. option 3
    ''' with "Ana" sends filter 3 and "Ana". Any other type sends filter 4 and an empty string.
    ''' Returns True only when rows come back, and only then is the grid rebound.
    ''' </summary>
    Public Function busca_cliente(wn_tipobusca As Integer) As Boolean
        Dim wc_filtro As String = ""
        Dim wn_filtro As Integer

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
                Case 5
                    wc_filtro = txtContrato.Text
            End Select
        End If

        ' An all-zero CPF is rejected before reaching the server. Under type 2 wc_filtro is empty,
        ' so this check never blocks it.
        If optFIltro.EditValue = 1 Then
            If wc_filtro = "000.000.000-00" Then
                mensagem("Atenção!", "CPF inválido para busca.")
                Return False
            End If
        End If

        If wn_tipobusca = 1 Then
            wn_filtro = CInt(optFIltro.EditValue)
        Else
            wn_filtro = 4
        End If

        Try

            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbClientes = WebServiceLocal.frmClientesCadastro_Filtrar(wn_wregcliente, wn_filtro, wc_filtro)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbClientes = ws.frmClientesCadastro_Filtrar(wn_wregcliente, wn_filtro, wc_filtro)
            End If

            fechar_aguardando()

            ' An empty result is reported as an error and the grid keeps its previous rows.
            If tb_Vazia(tbClientes) Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            ClientesBindingSource.DataSource = tbClientes
            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Reloads the grid with a single customer by code, using the same access-mode branch and
    ''' empty-result handling as busca_cliente; the include flow calls it after the record dialog
    ''' closes.
    ''' </summary>
    Public Function busca_clienteCODIGO(wn_codcli As Integer) As Boolean

        Try

            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbClientes = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "clientes", "codigo", "codigo", wn_codcli)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbClientes = ws.carrega_cadastro_padrao_int(wn_wregcliente, "clientes", "codigo", "codigo", wn_codcli)
            End If

            fechar_aguardando()

            If tb_Vazia(tbClientes) Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            ClientesBindingSource.DataSource = tbClientes
            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Trims all four inputs and writes the trimmed text back, but checks only the box for the
    ''' selected option. Names need at least 3 characters after trimming, so " Jo " becomes "Jo" and
    ''' is rejected.
    ''' </summary>
    Public Function consiste_campos() As Boolean

        txtCPF.Text = Trim(txtCPF.Text)
        txtCNPJ.Text = Trim(txtCNPJ.Text)
        txtNome.Text = Trim(txtNome.Text)
        txtContrato.Text = Trim(txtContrato.Text)

        Select Case optFIltro.EditValue
            Case 1

                If txtCPF.Text = "" Then
                    mensagem("Atenção!", "Informe o CPF.")
                    txtCPF.Focus()
                    Return False
                End If

            Case 2

                If txtCNPJ.Text = "" Then
                    mensagem("Atenção!", "Informe o CNPJ.")
                    txtCNPJ.Focus()
                    Return False
                End If

            Case 3

                If txtNome.Text = "" Then
                    mensagem("Atenção!", "Informe parte do nome do cliente.")
                    txtNome.Focus()
                    Return False
                End If

                If Len(txtNome.Text) < 3 Then
                    mensagem("Atenção!", "Informe pelo menos 3 caracteres de parte do nome do cliente.")
                    txtNome.Focus()
                    Return False
                End If

            Case 5

                If txtContrato.Text = "" Then
                    mensagem("Atenção!", "Informe o número do contrato.")
                    txtContrato.Focus()
                    Return False
                End If

        End Select

        Return True

    End Function

    ''' <summary>
    ''' Resets stCliente before opening the CPF/CNPJ dialog, which reports through confirmacpfcnpj
    ''' and codigo. If the flag is still False, the user did not confirm and nothing happens.
    ''' </summary>
    Private Sub cmdIncluir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdIncluir.ItemClick
        stCliente.exibirpessoa = True
        stCliente.confirmacpfcnpj = False
        stCliente.codigo = 0
        stCliente.tituloconfirmacpfcnpj = "CPF/CNPJ do Cliente"
        frmCPFClienteCrediario.ShowDialog()
        If stCliente.confirmacpfcnpj = False Then Exit Sub

        ' When the usarpreanalise parameter is on, a code of 0 after the dialog means a customer
        ' not yet registered, and it must go through pre-analysis instead.
        If dsTabelas.Tables("cred_parametros").Rows(0).Item("usarpreanalise") = True Then
            If stCliente.codigo = 0 Then
                mensagem("Atenção!", "Para novos clientes, efetue a Pré Analise de Crédito.")
                Exit Sub
            End If
        End If

        ' The record dialog reads wc_nomeform to know which form opened it.
        wc_nomeform = Me.Name
        frmFichaClienteCrediario.ShowDialog()

        ' A nonzero code after the dialog makes the grid show just that customer.
        If stCliente.codigo <> 0 Then
            busca_clienteCODIGO(stCliente.codigo)
        End If

    End Sub

    ''' <summary>
    ''' The grid's selected row is mapped to its tbClientes row through wn_linhadev, so sorting or
    ''' filtering the grid does not pick the wrong record.
    ''' </summary>
    Private Sub cmdAlterar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAlterar.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' Customers flagged for LGPD deletion cannot be opened for editing.
        If tbClientes.Rows(wn_linhadev(GridView1)).Item("exclusaoLGPD") = True Then
            erro_comum("Cliente solicitou exclusão de acordo com a LGPD. Cadastro não pode ser utilizado.")
            Exit Sub
        End If

        stCliente.codigo = tbClientes.Rows(wn_linhadev(GridView1)).Item("codigo")
        wc_nomeform = Me.Name
        frmFichaClienteCrediario.ShowDialog()
    End Sub

    ''' <summary>
    ''' Passes the selected customer's code and name through stCliente, and sets
    ''' stCrediario.lojaretaguarda to "NOVO" before opening the contracts dialog.
    ''' </summary>
    Private Sub cmdEditarContratosLoja_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditarContratosLoja.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        stCliente.codigo = tbClientes.Rows(wn_linhadev(GridView1)).Item("codigo")
        stCliente.nome = tbClientes.Rows(wn_linhadev(GridView1)).Item("nome")
        stCrediario.lojaretaguarda = "NOVO"
        frmCredContratosCliente.ShowDialog()

    End Sub

End Class
