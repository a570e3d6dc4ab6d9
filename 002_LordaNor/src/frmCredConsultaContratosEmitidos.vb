' Shows the credit contracts issued within a chosen date range in a grid, loading both the
' contracts and the lookup tables from a server. Each server call goes through WebServiceLocal
' when wc_tipoacesso is "D", and through a SOAP client otherwise. Queries are built by filling six
' description tables (tables, fields, joins, where, order, group) that the service turns into one
' select. Nav bar actions read the focused grid row through wn_linhadev into tbContratos and pass
' client data to dialog forms through the shared stCliente, stCredChamado and stCrediario
' structures. Some actions then edit tbContratos rows in place, so the grid updates without a
' refetch.
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmCredConsultaContratosEmitidos
    ''' <summary>
    ''' Holds the lookup tables returned by the server, looked up later by the names given to each
    ''' request in carregar_dataset.
    ''' </summary>
    Public dsTabelas As New DataSet
    ''' <summary>
    ''' Contract rows bound to the grid; each fetch replaces this object, so its binding is
    ''' reassigned after every fetch.
    ''' </summary>
    Public tbContratos As New DataTable
    ''' <summary>
    ''' Result of the first-purchase lookup, replaced by each call to navDataPrimeirCompra.
    ''' </summary>
    Dim tbDataPrimeiraCompra As New DataTable

    ''' <summary>
    ''' Grid layout and default dates are set before loading data; if carregar_dataset fails, the
    ''' form is disposed and button setup is skipped.
    ''' </summary>
    Private Sub frmCredConsultaContratosEmitidos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Rotinas.carregar_layout_grid(GridView1, Me.Name)
        ' Defaults the filter to the current month, from its first day through its last day.
        dtVence1.DateTime = primeiro_dia(Today)
        dtVence2.DateTime = ultimo_dia(Today)
        If Not carregar_dataset() Then Me.Dispose() : Exit Sub
        Call liberar_bloquear_botoes(navLoja)
    End Sub

    ''' <summary>
    ''' Returns True only when no exception occurs and the lookup dataset comes back with at least
    ''' one table; every failure is reported through erro_comum and returns False.
    ''' </summary>
    Function carregar_dataset() As Boolean
        Dim tbPesquisas As New dsApoio.TabelasSelectDataTable

        ' Each request is named after its table so the binding step below can find the result with
        ' dsTabelas.Tables(name).
        inserir_pedido_select(tbPesquisas, "cred_status", "cred_status", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbPesquisas, "cred_planos", "cred_planos", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbPesquisas, "loja", "loja", "codigo,fantasia", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbPesquisas, "clientes_statuscrediario", "clientes_statuscrediario", "*", "", 0, "", 0, "", "", "")
        inserir_pedido_select(tbPesquisas, "status_geral", "status_geral", "*", "", 0, "", 0, "codigo", "", "")

        ' Drops any earlier lookup tables and contract rows before the new fetch fills them.
        dsTabelas.Tables.Clear()
        tbContratos.Rows.Clear()

        Dim pegar_todos_clientes As Boolean = True
        If stCrediario.tipoconsulta = "Q" Then pegar_todos_clientes = False

        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")
        ' Prepares the empty description tables that the following calls fill; the service
        ' receives all six even when group stays empty.
        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)
        tabelas_SELECT_inserirtabela(tbTabelas, "cred_contrato", "cred_contrato", 0)

        ' Same column list as filtrar_contratos except for its two placeholder columns; grid
        ' columns bind to these names, so changes must be made in both queries.
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "clientes.nome")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "clientes.cpf")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "clientes.fonecelular")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "clientes.foneres")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "clientes.fonecom")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "clientes.cod_statuscrediario")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "clientes.negativado")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "clientes.cod_lojacadastro")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "clientes.dataultimocontato")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "cred_contrato.codcli")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "cred_contrato.ncontrato")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "cred_contrato.codloja")
        ' Aliased so the contract status does not collide with the client credit status column in
        ' the grid.
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "cred_contrato.codstatus as statuscontrato")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "cred_contrato.codplano")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "cred_contrato.tipoacordo")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "cred_contrato.dtemissao")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "cred_contrato.hremissao")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "cred_contrato.qtdparcelas")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "cred_contrato.vlcompra")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "cred_contrato.vlentrada")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "cred_contrato.vltotal")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "usuario.descricao as nome_usuario")

        ' Inner joins mean a contract with no matching client or user row is not returned.
        tabelas_SELECT_inserirjoin(tbJoin, "cred_contrato", "inner join clientes on cred_contrato.codcli=clientes.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "cred_contrato", "inner join usuario on cred_contrato.codusuario=usuario.codigo")

        ' Unlike filtrar_contratos, this initial query has no date range; its only condition is on
        ' cred_contrato.codigo.
        tabelas_SELECT_inserirwhere(tbWhere, "cred_contrato", "cred_contrato.codigo", "Int", 0, Today, "", 0, False, "=")

        ' Rows come sorted by emission date, then by client name within the same date.
        tabelas_SELECT_inserirorder(tbOrder, "cred_contrato", "cred_contrato.dtemissao")
        tabelas_SELECT_inserirorder(tbOrder, "cred_contrato", "clientes.nome")
        Try
            exibir_aguardando()
            ' Both branches send wn_wregcliente with the same requests, so results have the same
            ' shape either way.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, tbPesquisas)
                tbContratos = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            Else
                ' The new client instance is immediately replaced by the one returned from
                ' criar_obj_web(0).
                Dim serv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                serv = criar_obj_web(0)
                dsTabelas = serv.carrega_lista_tabelas(wn_wregcliente, tbPesquisas)
                tbContratos = serv.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            End If
            ' The waiting indicator is closed on success here and in the Catch block on failure,
            ' so it never stays open.
            fechar_aguardando()

            ' Only the lookup dataset is checked; an empty contract table is still bound and
            ' counts as success.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return (False)
            End If

            StatusgeralBindingSource.DataSource = dsTabelas.Tables("status_geral")
            LojaBindingSource.DataSource = dsTabelas.Tables("loja")
            ClientesstatuscrediarioBindingSource.DataSource = dsTabelas.Tables("clientes_statuscrediario")
            CredstatusBindingSource.DataSource = dsTabelas.Tables("cred_status")
            CredplanosBindingSource.DataSource = dsTabelas.Tables("cred_planos")
            ' Rebinding is needed because tbContratos now refers to the table returned by the
            ' service.
            ConsultacontratosBindingSource.DataSource = tbContratos
            Return (True)
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return (False)
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtrar_contratos()
    End Sub

    ''' <summary>
    ''' Refetches contracts for the picked range; returns False, after showing a message, on an
    ''' exception or an empty result.
    ''' </summary>
    Function filtrar_contratos() As Boolean
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")
        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)
        tabelas_SELECT_inserirtabela(tbTabelas, "cred_contrato", "cred_contrato", 0)

        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "clientes.nome")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "clientes.cpf")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "clientes.fonecelular")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "clientes.foneres")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "clientes.fonecom")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "clientes.cod_statuscrediario")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "clientes.negativado")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "clientes.cod_lojacadastro")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "clientes.dataultimocontato")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "cred_contrato.codcli")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "cred_contrato.ncontrato")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "cred_contrato.codloja")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "cred_contrato.codstatus as statuscontrato")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "cred_contrato.codplano")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "cred_contrato.tipoacordo")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "cred_contrato.dtemissao")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "cred_contrato.hremissao")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "cred_contrato.qtdparcelas")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "cred_contrato.vlcompra")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "cred_contrato.vlentrada")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "cred_contrato.vltotal")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "usuario.descricao as nome_usuario")
        ' Placeholder columns come back empty and are filled later by navDataPrimeirCompra;
        ' without them the assignments there would fail. The varchar cast gives primeiracompraSN a
        ' string type that can take "SIM".
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "cast(null as date) as dataprimeiracompra")
        tabelas_SELECT_inserircampos(tbCampos, "cred_contrato", "cast('' as varchar) as primeiracompraSN")

        tabelas_SELECT_inserirjoin(tbJoin, "cred_contrato", "inner join clientes on cred_contrato.codcli=clientes.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "cred_contrato", "inner join usuario on cred_contrato.codusuario=usuario.codigo")

        ' Both bounds are inclusive on dtemissao; if dtVence1 is later than dtVence2, no row
        ' matches and the empty-result message appears.
        tabelas_SELECT_inserirwhere(tbWhere, "cred_contrato", "cred_contrato.dtemissao", "Date", 0, dtVence1.DateTime, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(tbWhere, "cred_contrato", "cred_contrato.dtemissao", "Date", 0, dtVence2.DateTime, "", 0, False, "<=")

        tabelas_SELECT_inserirorder(tbOrder, "cred_contrato", "cred_contrato.dtemissao")
        tabelas_SELECT_inserirorder(tbOrder, "cred_contrato", "clientes.nome")
        ' Clears the table still bound to the grid, so the grid is empty while fetching and stays
        ' empty if the fetch fails.
        tbContratos.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbContratos = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            Else
                Dim serv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                serv = criar_obj_web(0)
                tbContratos = serv.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            End If
            fechar_aguardando()

            ' An empty range is reported with the same message as a server failure, and the grid
            ' is not rebound.
            If tb_Vazia(tbContratos) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return (False)
            End If
            ConsultacontratosBindingSource.DataSource = tbContratos
            GridView1.Focus()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return (False)
        End Try
        Return (True)
    End Function

    ''' <summary>
    ''' linha_valida guards against having no focused row; the wn_linhadev result indexes
    ''' tbContratos.Rows directly, so it must give the data-source position of the focused row.
    ''' </summary>
    Private Sub navCadastroCliente_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCadastroCliente.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        stCliente.codigo = tbContratos.Rows(wn_linhadev(GridView1))("codcli")
        wc_nomeform = Me.Name
        frmFichaClienteCrediario.ShowDialog()
    End Sub
    Private Sub navContratosCliente_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navContratosCliente.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        stCliente.codigo = tbContratos.Rows(wn_linhadev(GridView1))("codcli")
        stCliente.nome = tbContratos.Rows(wn_linhadev(GridView1))("nome")
        ' Sets the shared flag read by frmCredContratosCliente before the dialog opens.
        stCrediario.lojaretaguarda = "L"
        frmCredContratosCliente.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens a call that toggles the client's negative status and, once confirmed, mirrors the new
    ''' value in every loaded contract of that client.
    ''' </summary>
    Private Sub navNegativacao_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navNegativacao.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        Dim lin As Integer

        Dim drw = tbContratos.Rows(wn_linhadev(GridView1))
        stCredChamado.codcli = drw("codcli")
        stCredChamado.nomecliente = drw("nome")
        ' A client with negativado 0 gets a call of tipo 2 that sets negativar to 1; any other
        ' value gets tipo 3 that sets it back to 0.
        If drw("negativado") = 0 Then
            stCredChamado.tipo = 2
            stCredChamado.negativar = 1
        Else
            stCredChamado.tipo = 3
            stCredChamado.negativar = 0
        End If
        drw = Nothing

        ' These fields are reset so values left by an earlier call are not carried into the new
        ' one.
        stCredChamado.tipoedit = False
        stCredChamado.codchamadobase = 0
        stCredChamado.descricao = ""
        stCredChamado.datacontato = Today
        stCredChamado.operacao = "I"

        ' Cleared before the dialog so that only an explicit confirmation inside frmChamadoIncluir
        ' lets the grid update proceed.
        stCredChamado.confirma = False
        frmChamadoIncluir.ShowDialog()
        If Not stCredChamado.confirma Then Exit Sub

        ' A client can have several contracts in the list; for example, a client with three
        ' contracts has all three rows changed to the new negativar value.
        For lin = 0 To tbContratos.Rows.Count - 1
            Dim drw2 = tbContratos.Rows(lin)
            If drw2("codcli") = tbContratos.Rows(wn_linhadev(GridView1))("codcli") Then
                drw2("negativado") = stCredChamado.negativar
            End If
            drw2 = Nothing
        Next
    End Sub
    Private Sub navOcorrencias_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navOcorrencias.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        stCliente.codigo = tbContratos.Rows(wn_linhadev(GridView1))("codcli")
        stCliente.nome = tbContratos.Rows(wn_linhadev(GridView1))("nome")
        frmChamadosCliente.ShowDialog()
    End Sub
    ''' <summary>
    ''' Sends the distinct client codes of all loaded contracts, not just the focused one, and fills
    ''' the two placeholder columns from the reply.
    ''' </summary>
    Private Sub navDataPrimeirCompra_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDataPrimeirCompra.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub

        Dim tbEnvio As New DataTable("envio")
        tbEnvio.Columns.Add("codcli", GetType(Integer))

        Dim lin, lin2 As Integer

        For lin = 0 To tbContratos.Rows.Count - 1
            Dim drw = tbContratos.Rows(lin)
            Dim jatem As Boolean = False
            ' Linear duplicate check; contracts for clients 7, 7 and 9 produce an envio table with
            ' 7 and 9.
            For lin2 = 0 To tbEnvio.Rows.Count - 1
                If drw("codcli") = tbEnvio.Rows(lin2)("codcli") Then jatem = True : Exit For
            Next
            If Not jatem Then
                tbEnvio.Rows.Add()
                tbEnvio.Rows(tbEnvio.Rows.Count - 1)("codcli") = drw("codcli")
            End If
            drw = Nothing
        Next

        ' Empties the previous result before the service replaces it.
        tbDataPrimeiraCompra.Rows.Clear()
        Dim Okdt As Boolean = True
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbDataPrimeiraCompra = WebServiceLocal.frmCredRetornarDataPrimeiraCompra(wn_wregcliente, tbEnvio)
            Else
                Dim serv1 As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                serv1 = criar_obj_web(0)
                tbDataPrimeiraCompra = serv1.frmCredRetornarDataPrimeiraCompra(wn_wregcliente, tbEnvio)
            End If
            ' An empty reply skips the merge and shows the error message after the waiting
            ' indicator closes.
            If tb_Vazia(tbDataPrimeiraCompra) Then Okdt = False

            If Okdt Then
                ' Every contract row of a returned client gets its first-purchase date.
                ' primeiracompraSN becomes "SIM" only when that date equals the contract's
                ' dtemissao. For example, a first purchase on the same day as the contract's
                ' emission marks it SIM, while a later contract of the same client keeps the empty
                ' value.
                For lin = 0 To tbDataPrimeiraCompra.Rows.Count - 1
                    Dim drw = tbDataPrimeiraCompra.Rows(lin)
                    For lin2 = 0 To tbContratos.Rows.Count - 1
                        If drw("codcli") = tbContratos.Rows(lin2)("codcli") Then
                            tbContratos.Rows(lin2)("dataprimeiracompra") = drw("dataprimeiracompra")
                            If tbContratos.Rows(lin2)("dataprimeiracompra") = tbContratos.Rows(lin2)("dtemissao") Then
                                tbContratos.Rows(lin2)("primeiracompraSN") = "SIM"
                            End If
                        End If
                    Next
                    drw = Nothing
                Next
            End If

            fechar_aguardando()

            If Not Okdt Then
                erro_comum("Não foi possível carregar tabelas do Servid or.")
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Printing needs at least one row; the title uses the dates now in the pickers.
        If tbContratos.Rows.Count = 0 Then Exit Sub
        botao_imprimir(GridControl1, GridView1, "Relatório de Contratos emitidos de " & format_data(dtVence1.DateTime) & " até " & format_data(dtVence2.DateTime), True)
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form and frees its controls.
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Layout is stored under the form name, the same key carregar_layout_grid reads on load.
    ''' </summary>
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        Call salvar_layout_grid(GridView1, Me.Name, True)
    End Sub
    ''' <summary>
    ''' Deletes the layout stored under this form's name.
    ''' </summary>
    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        Call excluir_layout_grid(Me.Name, True)
    End Sub

End Class
