''' <summary>
''' Lists customers to contact about their cashback or discount coupon, for one store and a date
''' range chosen on screen. Load sets the title and value caption from stCashBack.codtipocashcupom,
''' fills the lookups through carregar_dataset, then sets the default filters. The search button
''' runs buscar_cashback_filtros, which asks the local service when wc_tipoacesso is "D" and the
''' SOAP client otherwise, then binds the returned table to the grid. The form-level dsTabelas and
''' tbCash are replaced on each load or search.
''' </summary>
Public Class frmCB_ContatoLoja

    ''' <summary>
    ''' Holds the loja, vendedor and cb_status lookup tables, replaced whole by whatever the service
    ''' returns.
    ''' </summary>
    Dim dsTabelas As New DataSet
    ''' <summary>
    ''' Last search result; its binding to CbadministrarBindingSource lets clearing its rows empty
    ''' the grid.
    ''' </summary>
    Dim tbCash As New DataTable


    Private Sub frmCB_ContatoLoja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call carregar_layout_grid(GridView1, Name)
        optVendedor.EditValue = "N"
        ' Only types 1, 2 and 3 are handled; any other value keeps the designer title and caption.
        Select Case stCashBack.codtipocashcupom
            Case 1
                Text = "Contato com o Cliente Cashback"
                GridView1.Columns("vlemissao").Caption = "Valor do Cashback"
            Case 2
                Text = "Contato com o Cliente Cupom de Desconto"
                GridView1.Columns("vlemissao").Caption = "% de Desconto do Cupom"
            Case 3
                Text = "Contato com o Cliente Cupom de Desconto"
                GridView1.Columns("vlemissao").Caption = "Valor do Cupom"
        End Select


        ' Lookups must be loaded before the store is preset; on failure the form is disposed and
        ' Load stops.
        If carregar_dataset() = False Then
            Dispose()
            Return
        End If
        optPeriodo.EditValue = 1
        ' A default range from tomorrow to ten days ahead is a 9-day span, within the 30-day
        ' vendor limit.
        dtValidade1.DateTime = Today.AddDays(1)
        dtValidade2.DateTime = Today.AddDays(10)


        ' A store code of 0 means the user is not tied to a store, so the first store preset by
        ' carregar_dataset stays editable.
        If stUsuario.cod_loja <> 0 Then
            LookUpEdit2.EditValue = stUsuario.cod_loja
            LookUpEdit2.Enabled = False
        Else
            LookUpEdit2.Enabled = True
        End If


    End Sub

    ''' <summary>
    ''' Returns False, after closing the wait indicator, when no tables come back or any step
    ''' throws.
    ''' </summary>
    Function carregar_dataset() As Boolean
        Dim tabela As New dsApoio.TabelasSelectDataTable

        inserir_pedido_select(tabela, "loja", "loja", "codigo,fantasia", "", 0, "", 0, "fantasia", "", "")
        inserir_pedido_select(tabela, "vendedor", "vendedor", "codigo,descricao", "", 0, "", 0, "descricao", "", "")
        inserir_pedido_select(tabela, "cb_status", "cb_status", "*", "", 0, "", 0, "codigo", "", "")
        dsTabelas.Tables.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, tabela)
            Else
                Dim wsNV As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The new client created above is replaced by the one from criar_obj_web.
                wsNV = criar_obj_web(0)
                dsTabelas = wsNV.carrega_lista_tabelas(wn_wregcliente, tabela)
            End If
            fechar_aguardando()
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            LojaBindingSource.DataSource = dsTabelas.Tables("loja")
            VendedorBindingSource.DataSource = dsTabelas.Tables("vendedor")
            CbstatusBindingSource.DataSource = dsTabelas.Tables("cb_status")

            ' Presets the first store row; an empty loja table throws here and the Catch returns
            ' False.
            LookUpEdit2.EditValue = dsTabelas.Tables("loja").Rows(0).Item("codigo")

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Call buscar_cashback_filtros()
    End Sub

    Function buscar_cashback_filtros() As Boolean

        ' Clearing first empties the grid, so a rejected or failed search shows no stale rows.
        tbCash.Rows.Clear()
        If optVendedor.EditValue = "S" Then
            ' DateDiff counts day boundaries: the 1st to the 31st gives 30 and passes, while the
            ' 1st to the 32nd gives 31 and is refused.
            Dim dias As Integer = DateDiff(DateInterval.Day, dtValidade1.DateTime, dtValidade2.DateTime)
            If dias > 30 Then
                mensagem("Atenção!", "Período máximo de 30 dias quando utilizar a exibição do Vendedor.")
                Return False
            End If
        End If
        ' Converts the selected store key to Integer; the lookup was preset on load.
        Dim wnLoja As Integer = LookUpEdit2.EditValue
        Try

            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbCash = WebServiceLocal.CB_SelectContatoLoja(wn_wregcliente, optPeriodo.EditValue, dtValidade1.DateTime, dtValidade2.DateTime, stCashBack.codtipocashcupom, wnLoja, optVendedor.EditValue)
            Else
                Dim wsNV As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsNV = criar_obj_web(0)
                tbCash = wsNV.CB_SelectContatoLoja(wn_wregcliente, optPeriodo.EditValue, dtValidade1.DateTime, dtValidade2.DateTime, stCashBack.codtipocashcupom, wnLoja, optVendedor.EditValue)
            End If
            ' An empty result is reported as an error, and the grid stays cleared.
            If tb_Vazia(tbCash) Then
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If
            fechar_aguardando()

            CbadministrarBindingSource.DataSource = tbCash

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Listagem de Clientes para Contato", False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Layouts are keyed by the form Name, the same key Load reads with carregar_layout_grid.
        salvar_layout_grid(GridView1, Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Name, True)
    End Sub

End Class
