''' <summary>
''' Shows the purchase orders whose payments fall due in a chosen period, as a grid and a chart. The
''' results can also be filtered by a delivery date range and by buyer. On load, the form applies
''' the user's saved grid layout and fills the buyer list; if that list cannot be loaded, the form
''' disposes itself. The search button fetches a DataSet, either directly or through the web service
''' depending on wc_tipoacesso. It binds the DataSet's "pedidos" and "grafico" tables. The
''' navigation links read the focused row from the "pedidos" table of dsPrevisao and place its
''' values in the shared stPedido and stFornecedor structures before opening the dialogs.
''' </summary>
Public Class frmPrevisaoPagamentoPedidovb


    ''' <summary>
    ''' Replaced on every search, and read by row index in the navigation handlers.
    ''' </summary>
    Dim dsPrevisao As New DataSet
    Dim tbComprador As New DataTable
    Private Sub frmPrevisaoPagamentoPedidovb_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(GridView1, Me.Name) ' LAYOUT DO USUÁRIO NO GRID 
        ' Exit Sub keeps the rest of Load from touching controls of a form that was just disposed.
        If Not carregar_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        dtEntregaInicio.DateTime = primeiro_dia(Today)
        dtEntregaFinal.DateTime = ultimo_dia(Today)
        ' Option value 2 means no delivery filter, because the search turns the filter on only
        ' when the value is 1; the date fields are disabled to match.
        optEntrega.EditValue = 2
        dtEntregaInicio.Enabled = False
        dtEntregaFinal.Enabled = False

        ' carregar_dataset returns True only when tb_Vazia(tbComprador) is False, so the first
        ' buyer is used as the default here.
        cmdComprador.EditValue = tbComprador.Rows(0)("codigo")
        optComprador.EditValue = 2
        cmdComprador.Enabled = False

        liberar_bloquear_botoes(Me.NavBarControl1)

    End Sub

    Function carregar_dataset() As Boolean
        tbComprador.Rows.Clear()
        Try
            exibir_aguardando()
            ' "D" calls the local routine; any other value goes through the client returned by
            ' criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbComprador = carrega_cadastro_padrao(wn_wregcliente, "comprador", "descricao")
            Else
                Dim web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web = criar_obj_web(0)
                tbComprador = web.carrega_cadastro_padrao(wn_wregcliente, "comprador", "descricao")
            End If
            fechar_aguardando()

            If tb_Vazia(tbComprador) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return (False)
            Else
                CompradorBindingSource.DataSource = tbComprador
            End If
            Return (True)
        Catch ex As Exception
            ' Closes the wait indicator in the Catch as well, so it does not stay on screen after
            ' an exception.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return (False)
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Dates lose their time part so that the ranges compare whole days. The delivery dates are
        ' sent even when tn_entrega is False.
        Dim td_inicio As Date = data_sem_hora(dtInicio.DateTime)
        Dim td_final As Date = data_sem_hora(dtFinal.DateTime)
        Dim td_inicio_entrega As Date = data_sem_hora(dtEntregaInicio.DateTime)
        Dim td_final_entrega As Date = data_sem_hora(dtEntregaFinal.DateTime)
        Dim tn_entrega As Boolean = False
        If optEntrega.EditValue = 1 Then tn_entrega = True

        Dim tn_comprador As Integer = 0
        ' 0 stands for all buyers; for example, with optComprador set to 2, 0 is sent.
        If optComprador.EditValue = 1 Then tn_comprador = cmdComprador.EditValue
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsPrevisao = dsFinanceiro_previsao_pedidos(wn_wregcliente, td_inicio, td_final, tn_entrega, td_inicio_entrega, td_final_entrega, tn_comprador)
            Else
                Dim web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web = criar_obj_web(0)
                dsPrevisao = web.dsFinanceiro_previsao_pedidos(wn_wregcliente, td_inicio, td_final, tn_entrega, td_inicio_entrega, td_final_entrega, tn_comprador)

            End If
            fechar_aguardando()

            ' The grid and the chart are rebound only when "pedidos" has rows.
            If tb_Vazia(dsPrevisao.Tables("pedidos")) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
            PrevisaopedidosBindingSource.DataSource = dsPrevisao.Tables("pedidos")
            graficoBindingSource1.DataSource = dsPrevisao.Tables("grafico")

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)

        End Try


    End Sub

    Private Sub navPedido_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navPedido.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        ' Each field is read from the same row, located by wn_linhadev(GridView1).
        stPedido.codigo = dsPrevisao.Tables("pedidos").Rows(wn_linhadev(GridView1))("codigo")
        ' The dialog is opened with no arguments, so these shared fields are its only input from
        ' this form.
        stPedido.confirma = False
        stFornecedor.fantasia = dsPrevisao.Tables("pedidos").Rows(wn_linhadev(GridView1))("fantasia")
        stPedido.baseloja = False
        stPedido.somentevisualizar = False
        frmPedidoCompra.ShowDialog()
    End Sub

    Private Sub navFornecedor_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFornecedor.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        stFornecedor.codigo = dsPrevisao.Tables("pedidos").Rows(wn_linhadev(GridView1))("cod_fornecedor")
        stFornecedor.operacao = "A"
        stFornecedor.confirma = False
        stFornecedor.mostrarbotaosalvar = True
        frmFornecedorManutencao.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The title uses the current date fields, which may differ from those of the last search.
        botao_imprimir(GridControl1, GridView1, "Previsão de Pagamento de Pedidos - Período " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), True)
    End Sub

    Private Sub optEntrega_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optEntrega.SelectedIndexChanged
        ' Value 2 disables the date fields; any other value enables them.
        If optEntrega.EditValue = 2 Then
            dtEntregaInicio.Enabled = False
            dtEntregaFinal.Enabled = False
        Else
            dtEntregaInicio.Enabled = True
            dtEntregaFinal.Enabled = True
        End If
    End Sub

    Private Sub optComprador_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optComprador.SelectedIndexChanged
        If optComprador.EditValue = 2 Then
            cmdComprador.Enabled = False
        Else
            cmdComprador.Enabled = True
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is saved under Me.Name, the same key Load uses to restore it.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
