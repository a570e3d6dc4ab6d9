''' <summary>
''' Lists sellers in a grid and opens dialogs to add, edit, change status or group a seller, or lets
''' the caller pick one. On load the saved grid layout is restored, then carregar_dataset fetches
''' the store, seller-type, general-status and seller tables and binds them; if loading fails, the
''' form disposes itself. Values pass through shared globals: wc_operacao and wl_confirma are set
''' before the maintenance dialog opens. In pick mode (stFuncionario.so_selecionar) navSelecionar
''' writes the chosen seller back into stFuncionario.
''' </summary>
Public Class frmVendedores
    Dim tbloja As New DataTable()
    Dim tbTipo As New DataTable()
    Dim tbstatus_geral As New DataTable()
    ''' <summary>
    ''' Each load assigns a new DataTable to this field, so any earlier reference to it keeps the
    ''' old rows.
    ''' </summary>
    Public tbvendedor As New DataTable
    Private Sub frmVendedoresvb_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call carregar_layout_grid(GridView1, Me.Name)
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        GridView1.ExpandAllGroups()
        ' Hides rows whose ativo column is not true; inactive sellers stay in tbvendedor but are
        ' not shown.
        GridView1.ActiveFilterString = "[ativo] = true"
        GridView1.CollapseAllGroups()

        ' In pick mode only the Select link is shown; otherwise the editing links and the layout
        ' frame are shown and Select is hidden.
        navSelecionar.Visible = stFuncionario.so_selecionar
        navNovoVendedor.Visible = Not stFuncionario.so_selecionar
        navAlteraVendedor.Visible = Not stFuncionario.so_selecionar
        navStatus.Visible = Not stFuncionario.so_selecionar
        fraLayout.Visible = Not stFuncionario.so_selecionar
    End Sub
    Function carregar_dataset() As Boolean
        tbloja.Rows.Clear()
        tbTipo.Rows.Clear()
        tbstatus_geral.Rows.Clear()
        tbvendedor.Rows.Clear()
        Try
            Call exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly; any other value uses the SOAP client
            ' returned by criar_obj_web(0), which replaces the one just constructed.
            If wc_tipoacesso = "D" Then
                tbloja = WebServiceLocal.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbTipo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "vendedor_tipo", "codigo")
                tbstatus_geral = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                tbvendedor = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "vendedor", "descricao")
            Else
                Dim servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                servico = criar_obj_web(0)
                tbloja = servico.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbTipo = servico.carrega_cadastro_padrao(wn_wregcliente, "vendedor_tipo", "codigo")
                tbstatus_geral = servico.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                tbvendedor = servico.carrega_cadastro_padrao(wn_wregcliente, "vendedor", "descricao")
            End If
            Call fechar_aguardando()

            ' Or, unlike OrElse, evaluates all four checks; one empty table makes the whole load
            ' fail before anything is bound.
            If tb_Vazia(tbloja) Or tb_Vazia(tbstatus_geral) Or tb_Vazia(tbvendedor) Or tb_Vazia(tbTipo) Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            LojaBindingSource.DataSource = tbloja
            StatusgeralBindingSource.DataSource = tbstatus_geral
            VendedorBindingSource.DataSource = tbvendedor
            VendedortipoBindingSource.DataSource = tbTipo
            Return True
        Catch ex As Exception
            ' Closes the wait indicator here as well, so an exception from a service call does not
            ' leave it open.
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Reloads only the seller table after an insert; the store, type and status lookups keep their
    ''' current data.
    ''' </summary>
    Function carregar_vendedor() As Boolean
        tbvendedor.Rows.Clear()
        Try
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbvendedor = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "vendedor", "descricao")
            Else
                Dim servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                servico = criar_obj_web(0)
                tbvendedor = servico.carrega_cadastro_padrao(wn_wregcliente, "vendedor", "descricao")
            End If
            Call fechar_aguardando()

            If tb_Vazia(tbvendedor) Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            VendedorBindingSource.DataSource = tbvendedor
            Return True
        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub navNovoVendedor_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navNovoVendedor.LinkClicked
        wc_operacao = "I"
        wl_confirma = False
        frmVendedoresManutencao.ShowDialog()
        ' The grid refreshes only if the maintenance dialog set wl_confirma to True.
        If wl_confirma Then carregar_vendedor()
    End Sub

    Private Sub navAlteraVendedor_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlteraVendedor.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        wc_operacao = "A"
        wl_confirma = False
        ' After an edit the seller table is not reloaded, whatever wl_confirma holds.
        frmVendedoresManutencao.ShowDialog()
    End Sub

    Private Sub navStatus_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navStatus.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        frmVendedoresStatus.ShowDialog()
    End Sub

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        ' The value from wn_linhadev is used directly as the index of the row in tbvendedor.
        Dim tbl As DataRow = tbvendedor.Rows(wn_linhadev(GridView1))
        stFuncionario.codvendedor = tbl("codigo")
        stFuncionario.nomevendedor = tbl("descricao")
        ' The caller sees this flag as True only when a seller was picked; closing through navSair
        ' leaves it unchanged.
        stFuncionario.confirmavendedor = True
        tbl = Nothing
        Me.Dispose()
    End Sub

    Private Sub navGrupo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navGrupo.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        frmVendedoresGrupo.ShowDialog()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saves the layout under the form name, the same key the load reads it back with.
        Call salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        Call excluir_layout_grid(Me.Name, True)
    End Sub
End Class
