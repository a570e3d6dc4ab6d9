''' <summary>
''' Lists the cred_chamado records (joined with usuario and clientes) in a grid and lets the user
''' act on the focused row. On load it applies the saved grid layout, fetches the lookup tables into
''' dsTabelas and the binding sources, sets the default filters and runs filtrar_chamados; if the
''' lookups fail, the form is disposed before any query runs. Every server call goes either through
''' WebServiceLocal when wc_tipoacesso is "D" or through the SOAP client returned by
''' criar_obj_web(0). The add-follow-up and edit actions fill the shared stCredChamado, open
''' frmChamadoIncluir, and patch tbChamado locally only when that dialog sets stCredChamado.confirma
''' to True. The status toggle sends an update request first and changes the local row only after
''' the server reports success.
''' </summary>
Public Class frmChamadoAdm

    ''' <summary>
    ''' Holds the lookup tables returned by carregar_dataset; navIncluir later reads
    ''' cred_tipochamado from it to decide whether a follow-up is allowed.
    ''' </summary>
    Public dsTabelas As New DataSet

    Private Sub frmChamadoAdm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'carrega layout
        carregar_layout_grid(GridView1, Me.Name)

        'carrega dataset
        If Not carregar_dataset() Then
            ' Without the lookup tables the combos have no data, so the form closes itself and
            ' skips the defaults and the first query.
            Me.Dispose()
            Exit Sub
        End If

        'defaults
        optContato.EditValue = 2
        dtContato1.Enabled = False
        dtContato2.Enabled = False

        ' The pickers are preset from Today() even while disabled, so switching the radio to 1
        ' starts from these bounds.
        dtContato1.DateTime = primeiro_dia(Today())
        dtContato2.DateTime = ultimo_dia(Today())

        radioVence.EditValue = 2
        dtVence1.Enabled = False
        dtVence2.Enabled = False

        dtVence1.DateTime = primeiro_dia(Today())
        dtVence2.DateTime = ultimo_dia(Today())

        ' The status filter starts on with cmbStatus 0, so the first load shows only status 0
        ' rows, the value navStatus treats as open.
        optStatus.EditValue = 1
        cmbStatus.Enabled = True
        cmbStatus.EditValue = 0

        'carrega chamados
        filtrar_chamados()

        'liberar botoes
        liberar_bloquear_botoes(NavBarControl1)
    End Sub

    ''' <summary>
    ''' Queues five lookup selects into one request table, sends them in a single call and binds
    ''' each returned table by name. Returns True only when the server sent back at least one table.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        'criar pedido 
        Dim tbselect As New dsApoio.TabelasSelectDataTable

        'cred_tipochamado
        inserir_pedido_select(tbselect, "cred_tipochamado", "cred_tipochamado", "*",
                              "", 0, "",
                              0, "codigo",
                              "", "")

        'cred_statuschamado
        inserir_pedido_select(tbselect, "cred_statuschamado", "cred_statuschamado", "*",
                              "", 0, "",
                              0, "codigo",
                              "", "")

        'loja
        inserir_pedido_select(tbselect, "loja", "loja", "codigo,fantasia",
                              "", 0, "",
                              0, "codigo",
                              "", "")

        'status_geral
        inserir_pedido_select(tbselect, "status_geral", "status_geral", "*",
                              "", 0, "",
                              0, "codigo",
                              "", "")

        'clientes_statuscrediario
        inserir_pedido_select(tbselect, "clientes_statuscrediario", "clientes_statuscrediario", "*",
                              "", 0, "",
                              0, "",
                              "", "")

        'carregar dataset
        dsTabelas.Tables.Clear()
        ' The wait screen is closed on both the normal and the exception path, so it never stays
        ' open after an error.
        Try
            exibir_aguardando()
            ' "D" calls WebServiceLocal directly; any other value goes through the SOAP service
            ' with the same arguments.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, tbselect)
            Else
                ' The client actually used is the object returned by criar_obj_web(0), which
                ' replaces the instance created on this line.
                Dim vl_webcliente As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                vl_webcliente = criar_obj_web(0)
                dsTabelas = vl_webcliente.carrega_lista_tabelas(wn_wregcliente, tbselect)
            End If
            fechar_aguardando()
            ' An empty DataSet counts as failure, and the binding sources keep whatever they
            ' pointed to before.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                ' Each table is found by the name given to inserir_pedido_select above, so those
                ' names and these lookups must stay in step.
                CredtipochamadoBindingSource.DataSource = dsTabelas.Tables("cred_tipochamado")
                CredstatuschamadoBindingSource.DataSource = dsTabelas.Tables("cred_statuschamado")
                StatusgeralBindingSource.DataSource = dsTabelas.Tables("status_geral")
                ClientesstatuscrediarioBindingSource.DataSource = dsTabelas.Tables("clientes_statuscrediario")
                LojaBindingSource.DataSource = dsTabelas.Tables("loja")
                Return True
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Value 1 enables the contact-date pickers; any other value disables them, and
    ''' filtrar_chamados then uses its wide default range.
    ''' </summary>
    Private Sub optContato_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optContato.SelectedIndexChanged
        If optContato.EditValue = 1 Then
            dtContato1.Enabled = True
            dtContato2.Enabled = True
        Else
            dtContato1.Enabled = False
            dtContato2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule for the registration-date range: only value 1 enables the pickers and makes
    ''' filtrar_chamados use them.
    ''' </summary>
    Private Sub radioVence_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioVence.SelectedIndexChanged
        If radioVence.EditValue = 1 Then
            dtVence1.Enabled = True
            dtVence2.Enabled = True
        Else
            dtVence1.Enabled = False
            dtVence2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Only value 1 makes the status combo usable; otherwise filtrar_chamados accepts codstatus 0
    ''' through 1.
    ''' </summary>
    Private Sub optStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optStatus.SelectedIndexChanged
        If optStatus.EditValue = 1 Then
            cmbStatus.Enabled = True
        Else
            cmbStatus.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Re-runs the query with the filters as they stand now.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtrar_chamados()
    End Sub

    ''' <summary>
    ''' Rows shown in the grid; every navigation action indexes it with wn_linhadev(GridView1), and
    ''' each filter run replaces it.
    ''' </summary>
    Public tbChamado As New DataTable
    Public Function filtrar_chamados() As Boolean
        'filtros
        Dim vl_datacontato1 As Date = "01/01/1980"
        Dim vl_datacontato2 As Date = New Date(2050, 12, 31)
        Dim vl_dataultimocontato1 As Date = "01/01/1980"
        Dim vl_dataultimocontato2 As Date = New Date(2050, 12, 31)
        ' Defaults 0..1 cover both status values that navStatus toggles between.
        Dim vl_status1 As Integer = 0
        Dim vl_status2 As Integer = 1

        ' The radioVence range is stored in the vl_datacontato variables, which feed the
        ' cred_chamado.datacadastro conditions below; optContato feeds cred_chamado.datacontato.
        If radioVence.EditValue = 1 Then
            vl_datacontato1 = dtVence1.DateTime
            vl_datacontato2 = dtVence2.DateTime
        End If

        If optContato.EditValue = 1 Then
            vl_dataultimocontato1 = dtContato1.DateTime
            vl_dataultimocontato2 = dtContato2.DateTime
        End If

        ' A single status becomes equal bounds: cmbStatus 0 gives codstatus >= 0 and codstatus <=
        ' 0.
        If optStatus.EditValue = 1 Then
            vl_status1 = cmbStatus.EditValue
            vl_status2 = cmbStatus.EditValue
        End If

        ' All four date bounds pass through data_sem_hora before being put into the where table.
        vl_datacontato1 = data_sem_hora(vl_datacontato1)
        vl_datacontato2 = data_sem_hora(vl_datacontato2)
        vl_dataultimocontato1 = data_sem_hora(vl_dataultimocontato1)
        vl_dataultimocontato2 = data_sem_hora(vl_dataultimocontato2)

        '1)montar tabela padrao 
        Dim tb_tabelas As New DataTable("tabelas")
        Dim tb_campos As New DataTable("campos")
        Dim tb_join As New DataTable("join")
        Dim tb_where As New DataTable("where")
        Dim tb_order As New DataTable("order")
        Dim tb_group As New DataTable("group")
        ' Creates the six empty request tables that the inserir helpers fill; tb_group is sent
        ' empty.
        tabelas_SELECT_criar(tb_tabelas, tb_campos, tb_join, tb_where, tb_order, tb_group)

        '2)organizar tabela padrao

        'tabela principal
        tabelas_SELECT_inserirtabela(tb_tabelas, "cred_chamado", "cred_chamado", 0)

        'inserindo os campos
        tabelas_SELECT_inserircampos(tb_campos, "cred_chamado", "cred_chamado.*")
        ' The client and user columns are needed by the grid and are copied by navIncluir into the
        ' follow-up row it appends.
        tabelas_SELECT_inserircampos(tb_campos, "cred_chamado", "usuario.descricao as usuario_descricao")
        tabelas_SELECT_inserircampos(tb_campos, "cred_chamado", "clientes.nome")
        tabelas_SELECT_inserircampos(tb_campos, "cred_chamado", "clientes.cod_statuscrediario")
        tabelas_SELECT_inserircampos(tb_campos, "cred_chamado", "clientes.negativado")
        tabelas_SELECT_inserircampos(tb_campos, "cred_chamado", "clientes.fonecelular")
        tabelas_SELECT_inserircampos(tb_campos, "cred_chamado", "clientes.fonecom")
        tabelas_SELECT_inserircampos(tb_campos, "cred_chamado", "clientes.foneres")
        tabelas_SELECT_inserircampos(tb_campos, "cred_chamado", "clientes.cod_lojacadastro")
        tabelas_SELECT_inserircampos(tb_campos, "cred_chamado", "clientes.dataultimocontato")

        'inserindo os joins
        tabelas_SELECT_inserirjoin(tb_join, "cred_chamado", "inner join usuario on cred_chamado.codusuario=usuario.codigo")
        ' Both joins are inner, so a chamado without a matching usuario or clientes row is not
        ' returned.
        tabelas_SELECT_inserirjoin(tb_join, "cred_chamado", "inner join clientes on cred_chamado.codcli=clientes.codigo")

        'inserindo os wheres
        tabelas_SELECT_inserirwhere(tb_where, "cred_chamado", "cred_chamado.datacadastro", "Date",
                                    0, vl_datacontato1, "",
                                    0, False, ">=")

        tabelas_SELECT_inserirwhere(tb_where, "cred_chamado", "cred_chamado.datacadastro", "Date",
                                   0, vl_datacontato2, "",
                                   0, False, "<=")

        tabelas_SELECT_inserirwhere(tb_where, "cred_chamado", "cred_chamado.datacontato", "Date",
                                    0, vl_dataultimocontato1, "",
                                    0, False, ">=")

        tabelas_SELECT_inserirwhere(tb_where, "cred_chamado", "cred_chamado.datacontato", "Date",
                                    0, vl_dataultimocontato2, "",
                                    0, False, "<=")

        tabelas_SELECT_inserirwhere(tb_where, "cred_chamado", "cred_chamado.codstatus", "Int",
                                    vl_status1, Today(), "",
                                    0, False, ">=")

        tabelas_SELECT_inserirwhere(tb_where, "cred_chamado", "cred_chamado.codstatus", "Int",
                                   vl_status2, Today(), "",
                                   0, False, "<=")

        'inserindo os orders
        tabelas_SELECT_inserirorder(tb_order, "cred_chamado", "datacontato")
        tabelas_SELECT_inserirorder(tb_order, "cred_chamado", "clientes.nome")

        '3) select
        'carregar dataset
        tbChamado.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbChamado = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)
            Else
                Dim vl_webcliente As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                vl_webcliente = criar_obj_web(0)
                tbChamado = vl_webcliente.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)
            End If
            fechar_aguardando()

            'verificar se veio registros 
            If tb_Vazia(tbChamado) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ChamadosadmBindingSource.DataSource = tbChamado
            GridView1.Focus()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Creates a follow-up chamado from the focused one. The type must have novadata set in
    ''' cred_tipochamado and the row must not have status 1. The proposed contact date is the
    ''' origin's datacontato plus one day, for example 10/03 becomes 11/03.
    ''' </summary>
    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        Dim vl_datacontato As Date

        Dim linha As DataRow = tbChamado.Rows(wn_linhadev(GridView1))

        ' CInt on codtipo will throw if the column holds DBNull.
        Dim vl_inserenovadata As Boolean = find_dataset_boolean(dsTabelas.Tables("cred_tipochamado"), "codigo", "novadata", CInt(linha("codtipo")))
        If Not vl_inserenovadata Then
            mensagem("Atenção!", "Este tipo de ocorrência não pode ser usada nessa opção.")
            Exit Sub
        End If

        If linha("codstatus") = 1 Then
            mensagem("Atenção!", "Você não pode dar andamento em uma ocorência FECHADA.")
            Exit Sub
        End If
        vl_datacontato = linha("datacontato")
        vl_datacontato = vl_datacontato.AddDays(1)

        stCredChamado.codcli = linha("codcli")
        stCredChamado.nomecliente = linha("nome")
        stCredChamado.tipo = linha("codtipo")
        ' These are the values the dialog receives for an insert started from this screen;
        ' codchamadobase links the new record to its origin.
        stCredChamado.negativar = -1
        stCredChamado.tipoedit = False
        stCredChamado.codchamadobase = linha("codigo")
        stCredChamado.descricao = ""
        stCredChamado.datacontato = vl_datacontato
        stCredChamado.operacao = "I"
        stCredChamado.confirma = False
        linha = Nothing

        frmChamadoIncluir.ShowDialog()

        'atualiza grid
        If Not stCredChamado.confirma Then
            Exit Sub
        End If

        'se tudo ocorrer bem, alterar status do chamado de origem
        Dim lincad As DataRow = tbChamado.Rows(wn_linhadev(GridView1))
        lincad("codstatus") = 1
        lincad = Nothing

        'inserir registro dados cadastrais
        tbChamado.Rows.Add()
        Dim linhanova As DataRow = tbChamado.Rows(tbChamado.Rows.Count - 1)
        linhanova("codigo") = stCredChamado.codigo
        ' Client columns are copied from the origin row, read again through the focused grid row,
        ' so the new line shows the same client data without a reload.
        linhanova("codcli") = tbChamado.Rows(wn_linhadev(GridView1)).Item("codcli")
        linhanova("codtipo") = stCredChamado.tipo
        linhanova("codstatus") = stCredChamado.codstatus
        linhanova("codusuario") = stUsuario.codigo
        linhanova("datacadastro") = Today()
        linhanova("hrcadastro") = Now
        linhanova("datacontato") = stCredChamado.datacontato
        linhanova("descricao") = stCredChamado.descricao
        linhanova("usuario_descricao") = stUsuario.descricao
        linhanova("nome") = tbChamado.Rows(wn_linhadev(GridView1)).Item("nome")
        linhanova("cod_statuscrediario") = tbChamado.Rows(wn_linhadev(GridView1)).Item("cod_statuscrediario")
        linhanova("negativado") = tbChamado.Rows(wn_linhadev(GridView1)).Item("negativado")
        linhanova("fonecelular") = tbChamado.Rows(wn_linhadev(GridView1)).Item("fonecelular")
        linhanova("foneres") = tbChamado.Rows(wn_linhadev(GridView1)).Item("foneres")
        linhanova("fonecom") = tbChamado.Rows(wn_linhadev(GridView1)).Item("fonecom")
        linhanova("cod_lojacadastro") = tbChamado.Rows(wn_linhadev(GridView1)).Item("cod_lojacadastro")
        linhanova("dataultimocontato") = tbChamado.Rows(wn_linhadev(GridView1)).Item("dataultimocontato")
        linhanova = Nothing

        ' Accepts both the origin-row change and the new row, so neither is held as a pending
        ' change in tbChamado.
        tbChamado.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Opens frmChamadoIncluir in "A" mode for the focused row; after confirmation only datacontato
    ''' and descricao are copied back into the grid row.
    ''' </summary>
    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        Dim linha As DataRow = tbChamado.Rows(wn_linhadev(GridView1))

        stCredChamado.codigo = linha("codigo")
        stCredChamado.nomecliente = linha("nome")
        stCredChamado.tipo = linha("codtipo")
        stCredChamado.descricao = linha("descricao")
        stCredChamado.datacontato = linha("datacontato")
        stCredChamado.operacao = "A"
        stCredChamado.confirma = False
        linha = Nothing

        frmChamadoIncluir.ShowDialog()

        'atualiza grid
        If Not stCredChamado.confirma Then
            Exit Sub
        End If

        Dim linhanova As DataRow = tbChamado.Rows(wn_linhadev(GridView1))
        linhanova("datacontato") = stCredChamado.datacontato
        linhanova("descricao") = stCredChamado.descricao
        linhanova = Nothing

        tbChamado.AcceptChanges()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        ' Removal is delegated entirely to excluir_registro, which receives the table, the focused
        ' row index, the server table, the key and descricao columns, and the grid; this handler
        ' does no linha_valida check of its own.
        excluir_registro(tbChamado, wn_linhadev(GridView1), "cred_chamado", "codigo", "descricao", GridView1, True)
    End Sub

    ''' <summary>
    ''' Toggles the focused chamado between open and closed on the server, then mirrors the change
    ''' locally. Status 0 becomes 1, and any other value becomes 0.
    ''' </summary>
    Private Sub navStatus_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navStatus.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        Dim vl_status As Integer
        Dim vl_mensagem As String = ""

        Dim linha As DataRow = tbChamado.Rows(wn_linhadev(GridView1))
        vl_status = linha("codstatus")
        Dim vl_codigo As Integer = linha("codigo")
        linha = Nothing

        If vl_status = 0 Then
            vl_status = 1
            vl_mensagem = "Deseja FECHAR ocorrência ?"
        Else
            vl_status = 0
            vl_mensagem = "Deseja ABRIR ocorrência ?"
        End If

        If Not confirma("Status", vl_mensagem) Then
            Exit Sub
        End If

        '1)montar tabela padrao 
        Dim tb_tabelas As New DataTable("tabelas")
        Dim tb_campos As New DataTable("campos")
        ' tabelas_IUD_criar prepares the two request tables; the update is keyed by
        ' cred_chamado.codigo = vl_codigo.
        tabelas_IUD_criar(tb_tabelas, tb_campos)

        '2)organizar tabela padrao

        'tabela principal
        tabelas_IUD_inserirtabela(tb_tabelas, "update", "cred_chamado", "codigo", vl_codigo)

        'inserindo os campos
        tabelas_IUD_inserircampo(tb_campos, "cred_chamado", "codstatus", "Int",
                                 vl_status, Today(), "",
                                 0, False)

        '3)atualiza tabela 
        Dim vl_funcionou As Boolean = True
        Dim tb_atualiza As New DataTable()
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb_atualiza = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tb_tabelas, tb_campos, "", "", 0)
            Catch ex As Exception
                vl_funcionou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim vl_webcliente As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                vl_webcliente = criar_obj_web(0)
                tb_atualiza = vl_webcliente.atualizar_tabelas_padrao(wn_wregcliente, tb_tabelas, tb_campos, "", "", 0)
            Catch ex As Exception
                vl_funcionou = False
            Finally
                fechar_aguardando()
            End Try
        End If

        'verifica erro
        If Not vl_funcionou Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        'resultado
        If tb_atualiza.Rows(0).Item("vf") = False Then
            erro_comum(tb_atualiza.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        'se gravou corretamente, altera o grid
        Dim linhanova As DataRow = tbChamado.Rows(wn_linhadev(GridView1))
        linhanova("codstatus") = vl_status
        linhanova.AcceptChanges()
        linhanova = Nothing
    End Sub

    ''' <summary>
    ''' Hands the client code to frmFichaClienteCrediario through stCliente.codigo and names this
    ''' form as the caller in wc_nomeform before opening it.
    ''' </summary>
    Private Sub navCadastroCliente_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCadastroCliente.LinkClicked
        'validação
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        'passando para o formulario
        stCliente.codigo = tbChamado.Rows(wn_linhadev(GridView1))("codcli")
        wc_nomeform = Me.Name

        'chamando o formulario 
        frmFichaClienteCrediario.ShowDialog()
    End Sub


    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints the grid as it is currently filtered and laid out.
        botao_imprimir(GridControl1, GridView1, "Relatório e Ocorrências", True)
    End Sub


    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form; no pending state is saved.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is saved under Me.Name, the same key carregar_layout_grid reads on load.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Deletes the layout stored under Me.Name, so later loads no longer find the saved layout.
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
