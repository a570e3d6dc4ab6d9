''' <summary>
''' Lists every employee record in a DevExpress grid together with the lookup tables its columns
''' use. Loading the form only restores the saved grid layout and leaves the grid empty. Data
''' arrives when the user clicks the load link. That click batches select requests, fetches them in
''' one call through a local service or a web client, and binds each returned table to its binding
''' source. The other links and buttons export the grid, close the form, or save or delete the grid
''' layout, which is keyed by the form's name.
''' </summary>
Public Class frmFuncListagemGeral
    ''' <summary>
    ''' Holds the most recently fetched tables and is replaced on each successful fetch.
    ''' </summary>
    Private dsTabelas As New DataSet()

    Private Sub frmFuncListagemGeral_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call carregar_layout_grid(Me.GridView1, Me.Name)

        ' The grid starts with no data until carrega_dataset runs.
        dsTabelas.Tables.Clear()
        FunccadastroBindingSource.DataSource = Nothing
    End Sub

    Private Sub navCarregar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCarregar.LinkClicked
        Call carrega_dataset()
    End Sub

    Private Sub navExportar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExportar.LinkClicked
        Call ImpressaoDev.botao_imprimir(Me.GridControl1, Me.GridView1, "Cadastro Geral de Funcionários", True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Returns True only when the server returned at least one table and binding finished. Any
    ''' other outcome shows an error and returns False.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        Dim pedido As New dsApoio.TabelasSelectDataTable

        ' The requests are only queued in pedido, and all of them are sent together in one call.
        ' For loja and vendedor, just two columns are fetched.
        Call Rotinas.inserir_pedido_select(pedido, "loja", "loja", "codigo,fantasia", "", 0, "", 0, "fantasia", "", "")
        Call Rotinas.inserir_pedido_select(pedido, "func_funcao", "func_funcao", "*", "", 0, "", 0, "descricao", "", "")
        Call Rotinas.inserir_pedido_select(pedido, "func_horario", "func_horario", "*", "", 0, "", 0, "descricao", "", "")
        Call Rotinas.inserir_pedido_select(pedido, "func_tipo", "func_tipo", "*", "", 0, "", 0, "descricao", "", "")
        Call Rotinas.inserir_pedido_select(pedido, "func_status", "func_status", "*", "", 0, "", 0, "descricao", "", "")
        Call Rotinas.inserir_pedido_select(pedido, "a_sexo", "a_sexo", "*", "", 0, "", 0, "codigo", "", "")
        Call Rotinas.inserir_pedido_select(pedido, "a_ecivil", "a_ecivil", "*", "", 0, "", 0, "codigo", "", "")
        Call Rotinas.inserir_pedido_select(pedido, "func_escolaridade", "func_escolaridade", "*", "", 0, "", 0, "codigo", "", "")
        Call Rotinas.inserir_pedido_select(pedido, "vendedor", "vendedor", "codigo,descricao", "", 0, "", 0, "codigo", "", "")
        Call Rotinas.inserir_pedido_select(pedido, "func_cadastro", "func_cadastro", "*", "", 0, "", 0, "nome", "", "")

        dsTabelas.Tables.Clear()

        Try
            Call Rotinas.exibir_aguardando()
            ' Access type "D" takes the local service path. Any other value goes through the web
            ' service client.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(VariaveisPublicas.wn_wregcliente, pedido)
            Else
                Dim web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client used for the call is the one returned by criar_obj_web(0).
                web = Rotinas.criar_obj_web(0)
                dsTabelas = web.carrega_lista_tabelas(VariaveisPublicas.wn_wregcliente, pedido)
            End If
            Call Rotinas.fechar_aguardando()

            ' An empty result counts as a failure, even though no exception was raised.
            If dsTabelas.Tables.Count = 0 Then
                Call Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Each table is looked up by the alias it was requested under.
            FuncfuncaoBindingSource.DataSource = dsTabelas.Tables("func_funcao")
            LojaBindingSource.DataSource = dsTabelas.Tables("loja")
            FunchorarioBindingSource.DataSource = dsTabelas.Tables("func_horario")
            FuncstatusBindingSource.DataSource = dsTabelas.Tables("func_status")
            VendedorBindingSource.DataSource = dsTabelas.Tables("vendedor")
            AsexoBindingSource.DataSource = dsTabelas.Tables("a_sexo")
            AecivilBindingSource.DataSource = dsTabelas.Tables("a_ecivil")
            FuncescolaridadeBindingSource.DataSource = dsTabelas.Tables("func_escolaridade")
            FunccadastroBindingSource.DataSource = dsTabelas.Tables("func_cadastro")

            Return True
        Catch ex As Exception
            ' The waiting indicator is closed here too, so it does not stay open after an
            ' exception.
            Call Rotinas.fechar_aguardando()
            Call Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' This saves under the same key that the Load handler reads.
        Call salvar_layout_grid(Me.GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        Call excluir_layout_grid(Me.Name, True)
    End Sub
End Class
