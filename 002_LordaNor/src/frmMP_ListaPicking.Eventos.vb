Partial Public Class frmMP_ListaPicking

    ''' <summary>
    ''' If the parameter tables fail to load, the form disposes itself and the picking list is never
    ''' requested.
    ''' </summary>
    Private Sub frmMP_ListaPicking_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
            Return
        End If
        carregar_lista_picking()
    End Sub

    ' Picking and marketplace parameters, which the picking screen reads from this form.
    Function carrega_dataset() As Boolean
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoins As New DataTable("join")
        Dim tbWheres As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")
        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoins, tbWheres, tbOrder, tbGroup)
        tabelas_SELECT_inserirtabela(tbTabelas, "mp_pickparametros", "mp_pickparametros", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_pickparametros", "*")
        tabelas_SELECT_inserirtabela(tbTabelas, "mp_parametros", "mp_parametros", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_parametros", "*")
        Try
            exibir_aguardando()
            ' wc_tipoacesso "D" runs the select in-process; any other value goes through the web
            ' service client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                dsTabelas = select_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, tbWheres, tbJoins, tbOrder, tbGroup)
            Else
                Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                dsTabelas = ws.select_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, tbWheres, tbJoins, tbOrder, tbGroup)
            End If
            fechar_aguardando()
            ' A result with no tables is treated as a load failure even though no exception was
            ' raised.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Return True
        Catch ex As Exception
            ' The waiting indicator is closed on both paths before any error is shown.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Loads the orders waiting for picking at the user's store (0 means every store).
    ''' </summary>
    Function carregar_lista_picking() As Boolean
        Dim wn_codloja As Integer = IIf(stUsuario.cod_loja = Nothing, 0, stUsuario.cod_loja)
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsPedido = WebServiceLocal.frmMP_CarregaPedidosPicking(wn_wregcliente, wn_codloja)
            Else
                Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                dsPedido = ws.frmMP_CarregaPedidosPicking(wn_wregcliente, wn_codloja)
            End If
            fechar_aguardando()
            ' The binding source is pointed at the newly returned mp_pedido table on every reload,
            ' replacing the earlier dataset.
            MppedidoBindingSource.DataSource = dsPedido.Tables("mp_pedido")
            Return True
        Catch ex As Exception
            ' If the call throws, the binding source keeps the previous table, so the grid still
            ' shows the last list that loaded.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdAtualizarListagem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAtualizarListagem.ItemClick
        carregar_lista_picking()
    End Sub

    Private Sub cmdIniciar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdIniciar.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        ' The selected row index and its order codigo are left in wn_linhapedidoemprocesso and
        ' stMarketPlace.codpedido before the picking dialog opens.
        wn_linhapedidoemprocesso = wn_linhadev(GridView1)
        stMarketPlace.codpedido = dsPedido.Tables("mp_pedido").Rows(wn_linhapedidoemprocesso)("codigo")
        frm_MP_Picking.Dispose()
        frm_MP_Picking.ShowDialog()
        ' The list is reloaded after the dialog closes, whatever happened there, so it reflects
        ' any changes made during picking.
        carregar_lista_picking()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        ' The double-click reuses the start handler and passes Nothing for the event args, which
        ' that handler does not read.
        cmdIniciar_ItemClick(sender, Nothing)
    End Sub

End Class
