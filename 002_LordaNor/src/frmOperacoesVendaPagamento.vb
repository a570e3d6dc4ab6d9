''' <summary>
''' Queries sales operations grouped by payment form for one store and a date range, and shows them
''' in a grid. On load it restores the saved grid layout, sets both dates to today and fetches the
''' lookup tables (employees, payment groups, stores, statuses) in one request, either through the
''' local web service or a SOAP proxy depending on wc_tipoacesso. If that load fails, the form
''' disposes itself. The search button checks the period, stores the chosen store in a shared
''' variable, runs the query the same way and binds the returned table. Navigation links open a
''' detail dialog, print the grid or close the form, and two buttons save or delete the grid layout
''' under the form's name.
''' </summary>
Public Class frmOperacoesVendaPagamento

    ''' <summary>
    ''' OR-ing this bit into the window class style disables the title-bar close button, so the form
    ''' is closed through navSair, which disposes it.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    ''' <summary>
    ''' dsTabelas is replaced by each lookup load, and tbVenda is replaced by each search result
    ''' before being bound to the grid.
    ''' </summary>
    Dim dsTabelas As New DataSet
    Public tbVenda As New DataTable

    Private Sub frmOperacoesVenda_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call carregar_layout_grid(GridView1, Me.Name)

        dtInicio.EditValue = Today()
        dtFinal.EditValue = Today()
        tbVenda.Rows.Clear()

        'CARREGA USUÁRIOS
        If carregar_dataset() = False Then
            ' A failed lookup load (error already shown) disposes the form while it is still
            ' loading.
            Me.Dispose()
        Else

            ' A non-zero store on the logged user overrides the first-store default set in
            ' carregar_dataset and locks the selector, while zero leaves any store selectable.
            If stUsuario.cod_loja <> 0 Then
                LookUpEdit2.Enabled = False
                LookUpEdit2.EditValue = stUsuario.cod_loja
            Else
                LookUpEdit2.Enabled = True
            End If


        End If
    End Sub
    ''' <summary>
    ''' Queues one select request per table (columns, an optional filter field and value, and a sort
    ''' column) into tbPesquisa and sends them in a single call. It returns False after showing an
    ''' error when nothing comes back or any step throws.
    ''' </summary>
    Function carregar_dataset() As Boolean
        Dim tbPesquisa As New dsApoio.TabelasSelectDataTable

        Call inserir_pedido_select(tbPesquisa, "func_cadastro", "func_cadastro", "codigo,nome", "", 0, "", 0, "codigo", "", "")
        Call inserir_pedido_select(tbPesquisa, "venda_pagtogrupo", "venda_pagtogrupo", "*", "", 0, "", 0, "descricao", "", "")

        Call inserir_pedido_select(tbPesquisa, "loja", "loja", "codigo,fantasia,siglaloja,prefixo_parcelamento", "ativoretaguarda", 1, "", 0, "fantasia", "", "")

        'GERAIS
        Call inserir_pedido_select(tbPesquisa, "status_geral", "status_geral", "*", "", 0, "", 0, "descricao", "", "")

        'CARREGA USUÁRIOS
        dsTabelas.Tables.Clear()

        Try
            exibir_aguardando()
            ' "D" uses the local web service object, and any other value uses the proxy returned
            ' by criar_obj_web(0), which replaces the instance created just before.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, tbPesquisa)
            Else

                Dim Proxy As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                Proxy = criar_obj_web(0)
                dsTabelas = Proxy.carrega_lista_tabelas(wn_wregcliente, tbPesquisa)

            End If
            fechar_aguardando()

            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False

            End If

            LojaresumoBindingSource.DataSource = dsTabelas.Tables("loja")
            VendapagtogrupoBindingSource.DataSource = dsTabelas.Tables("venda_pagtogrupo")
            FunccadastroBindingSource.DataSource = dsTabelas.Tables("func_cadastro")
            StatusgeralBindingSource.DataSource = dsTabelas.Tables("status_geral")
            ' Defaults the store selector to the first store row, so an empty store table throws
            ' here and is reported by the catch as a failed load.
            LookUpEdit2.EditValue = dsTabelas.Tables("loja").Rows(0)("codigo")
            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try


    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim ddt_periodo_ini As Date = data_sem_hora(dtInicio.DateTime)
        Dim ddt_periodo_fin As Date = data_sem_hora(dtFinal.DateTime)

        Dim nsele As Integer = 0

        ' DateDiff counts day boundaries, so 1 to 31 January gives 30 and is accepted, while 1
        ' January to 1 February gives 31 and is rejected.
        Dim dias As Integer = DateDiff(DateInterval.Day, ddt_periodo_ini, ddt_periodo_fin)
        If dias > 30 Then 'intervalo de 31 dias
            mensagem("Atenção!", "Período máximo para consulta é de 30 dias.")
            Exit Sub
        End If

        'VARIÁVEL CÓDIGO DA OPERAÇÃO PADRÃO
        VariaveisPublicas.stEscolherForma.codigoloja = LookUpEdit2.EditValue
        tbVenda.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbVenda = WebServiceLocal.dsCaixa_operacoes_venda_pagamento(wn_wregcliente, ddt_periodo_ini, ddt_periodo_fin, VariaveisPublicas.stEscolherForma.codigoloja)
            Else

                Dim Proxy As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                Proxy = criar_obj_web(0)
                tbVenda = Proxy.dsCaixa_operacoes_venda_pagamento(wn_wregcliente, ddt_periodo_ini, ddt_periodo_fin, VariaveisPublicas.stEscolherForma.codigoloja)

            End If
            fechar_aguardando()

            ' An empty result is reported as an error and the grid keeps its previous binding.
            If tb_Vazia(tbVenda) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            OperacoesvendaBindingSource.DataSource = tbVenda

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub
   
    Private Sub navDetalhes_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDetalhes.LinkClicked
        ' Does nothing unless linha_valida accepts the grid's current row, and the shared
        ' wc_nomeform is set before the modal detail dialog opens.
        If linha_valida(GridView1) = False Then Exit Sub
        wc_nomeform = Me.Name
        frmListagemCaixaDetalheVenda.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The print title uses the short date pattern "d" for both dates and the store's display
        ' text.
        botao_imprimir(GridControl1, GridView1, "Operações de Venda por Forma de Pagamento - De: " & Format(dtInicio.DateTime, "d") & " até " & Format(dtFinal.DateTime, "d") & " - Loja: " & LookUpEdit2.Text, True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub


    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        Call salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        Call excluir_layout_grid(Me.Name, True)
    End Sub

End Class
