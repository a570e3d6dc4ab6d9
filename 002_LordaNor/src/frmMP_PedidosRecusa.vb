' Lists marketplace order status-history movements between two dates and opens related dialogs for
' the selected order. On load, the form restores the grid layout and sets the date range, then
' fetches lookup tables into dsTabelas through carrega_dataset; if that fails, the form disposes
' itself. The search button runs carregar_pedidos, which fills dsPedido and binds the history rows
' and the loja and usuario lookups. Both loads build descriptor tables with the tabelas_SELECT_*
' helpers and run them either locally or through the SOAP client, chosen by wc_tipoacesso. The
' navigation links read the focused row of dsPedido and pass values through stMarketPlace, so a
' search must have run first.
Imports DevExpress.Utils
Imports DevExpress.Utils.Svg
Imports DevExpress.Utils.Text
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Public Class frmMP_PedidosRecusa
    Public dsPedido As DataSet = New DataSet
    Public dsTabelas As DataSet = New DataSet
    Dim tbRastreio As DataTable = New DataTable
    Public tbListaPedidosID As DataTable = New DataTable
    Public tbDanfeEtq As DataTable = New DataTable("danfe")
    Public tbRelacaoProdutos As DataTable = New DataTable
    Public dsInconsistencia As DataSet = New DataSet

    Private Sub frmMP_Pedidos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Clearing the columns before adding idPlugg leaves exactly one column, even if the public
        ' table already had columns when Load ran.
        If tbListaPedidosID.Columns.Count <> 0 Then tbListaPedidosID.Columns.Clear()
        tbListaPedidosID.Columns.Add("idPlugg", GetType(String))
        Call carregar_layout_grid(GridView1, Me.Name)
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        ' When the lookups cannot be loaded, the form disposes itself and leaves Load, so it is
        ' never shown without its status and channel lists.
        If Not Me.carrega_dataset Then
            Me.Dispose()
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Adds five tables to the descriptors with all of their columns, and orders only
    ''' mp_statuspedido, by descricao. Returns False on an empty result, on a missing
    ''' cod_lojavirtual or on any exception, after showing a message.
    ''' </summary>
    Function carrega_dataset() As Boolean
        Dim l_tabelas As DataTable = New DataTable("tabelas")
        Dim l_campos As DataTable = New DataTable("campos")
        Dim l_join As DataTable = New DataTable("join")
        Dim l_where As DataTable = New DataTable("where")
        Dim l_order As DataTable = New DataTable("order")
        Dim l_group As DataTable = New DataTable("group")
        Call tabelas_SELECT_criar(l_tabelas, l_campos, l_join, l_where, l_order, l_group)
        '<Tabela>
        Call tabelas_SELECT_inserirtabela(l_tabelas, "mp_statuspedido", "mp_statuspedido", 0)
        '<Campo>
        Call tabelas_SELECT_inserircampos(l_campos, "mp_statuspedido", "*")
        '<Orderby>
        Call tabelas_SELECT_inserirorder(l_order, "mp_statuspedido", "descricao")

        '<Tabela>
        Call tabelas_SELECT_inserirtabela(l_tabelas, "mp_canal", "mp_canal", 0)
        '<Campo>
        Call tabelas_SELECT_inserircampos(l_campos, "mp_canal", "*")

        '<Tabela>
        Call tabelas_SELECT_inserirtabela(l_tabelas, "a_estado", "a_estado", 0)
        '<Campo>
        Call tabelas_SELECT_inserircampos(l_campos, "a_estado", "*")

        '<Tabela>
        Call tabelas_SELECT_inserirtabela(l_tabelas, "mp_parametros", "mp_parametros", 0)
        '<Campo>
        Call tabelas_SELECT_inserircampos(l_campos, "mp_parametros", "*")

        '<Tabela>
        Call tabelas_SELECT_inserirtabela(l_tabelas, "mp_tipoentrega", "mp_tipoentrega", 0)
        '<Campo>
        Call tabelas_SELECT_inserircampos(l_campos, "mp_tipoentrega", "*")

        Try
            Call exibir_aguardando()
            ' When wc_tipoacesso is "D", the local select_tabelas_padrao runs. Any other value
            ' sends the same descriptors to the SOAP client from criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                Me.dsTabelas = select_tabelas_padrao(wn_wregcliente, l_tabelas, l_campos, l_where, l_join, l_order, l_group)
            Else
                Dim client As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                client = criar_obj_web(0)
                Me.dsTabelas = client.select_tabelas_padrao(wn_wregcliente, l_tabelas, l_campos, l_where, l_join, l_order, l_group)
            End If
            Call fechar_aguardando()
            ' A result with no tables is treated as a failed query.
            If Me.dsTabelas.Tables.Count = 0 Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' Only the first row of mp_parametros is checked. If that table has no rows, Rows(0)
            ' throws, and the Catch below reports the error.
            If IsDBNull(dsTabelas.Tables("mp_parametros").Rows(0).Item("cod_lojavirtual")) Then
                Call erro_comum("Loja Virtual padrão não configurada.")
                Return False
            End If
            MpstatuspedidoBindingSource.DataSource = dsTabelas.Tables("mp_statuspedido")
            MpcanalBindingSource.DataSource = dsTabelas.Tables("mp_canal")
            Return True

        Catch ex As Exception
            ' The wait indicator is closed here as well, so an exception does not leave it open.
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try

    End Function


    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Call carregar_pedidos()
    End Sub
    ''' <summary>
    ''' Builds one row per history movement: all mp_pedido columns plus the movement's date, user,
    ''' store, target status and note under mov_ aliases. Because the joins are inner joins, a
    ''' movement whose order, user or channel has no match is left out.
    ''' </summary>
    Function carregar_pedidos() As Boolean
        Dim l_dtinicio As Date = data12(dtInicio.DateTime)
        Dim l_dtfinal As Date = data12(dtFinal.DateTime)
        Dim l_tabelas As DataTable = New DataTable("tabelas")
        Dim l_campos As DataTable = New DataTable("campos")
        Dim l_join As DataTable = New DataTable("join")
        Dim l_where As DataTable = New DataTable("where")
        Dim l_order As DataTable = New DataTable("order")
        Dim l_group As DataTable = New DataTable("group")
        Call tabelas_SELECT_criar(l_tabelas, l_campos, l_join, l_where, l_order, l_group)

        '<Tabela>
        Call tabelas_SELECT_inserirtabela(l_tabelas, "mp_statuspedidohistorico", "mp_statuspedidohistorico", 0)
        '<Campo>
        Call tabelas_SELECT_inserircampos(l_campos, "mp_statuspedidohistorico", "mp_pedido.*")
        Call tabelas_SELECT_inserircampos(l_campos, "mp_statuspedidohistorico", "mp_canal.logo")
        Call tabelas_SELECT_inserircampos(l_campos, "mp_statuspedidohistorico", "mp_statuspedidohistorico.dtmovimento as mov_data")
        Call tabelas_SELECT_inserircampos(l_campos, "mp_statuspedidohistorico", "mp_statuspedidohistorico.cod_usuario as mov_usuario")
        ' A user with no store gets mov_loja 0, which matches the RETAGUARDA row added to loja
        ' after the query.
        Call tabelas_SELECT_inserircampos(l_campos, "mp_statuspedidohistorico", "isnull(usuario.cod_loja,0) as mov_loja")
        Call tabelas_SELECT_inserircampos(l_campos, "mp_statuspedidohistorico", "mp_statuspedidohistorico.cod_statuspara as mov_status")
        Call tabelas_SELECT_inserircampos(l_campos, "mp_statuspedidohistorico", "mp_statuspedidohistorico.obs as mov_obs")
        '<join>
        Call tabelas_SELECT_inserirjoin(l_join, "mp_statuspedidohistorico", "inner join mp_pedido on mp_statuspedidohistorico.cod_pedido=mp_pedido.codigo")
        Call tabelas_SELECT_inserirjoin(l_join, "mp_statuspedidohistorico", "inner join usuario on mp_statuspedidohistorico.cod_usuario=usuario.codigo")
        Call tabelas_SELECT_inserirjoin(l_join, "mp_statuspedidohistorico", "inner join mp_canal on mp_pedido.cod_canal=mp_canal.codigo")
        '<where>
        Call tabelas_SELECT_inserirwhere(l_where, "mp_statuspedidohistorico", "mp_statuspedidohistorico.dtmovimento", "Date", 0, l_dtinicio, "", 0, False, ">=")
        Call tabelas_SELECT_inserirwhere(l_where, "mp_statuspedidohistorico", "mp_statuspedidohistorico.dtmovimento", "Date", 0, l_dtfinal, "", 0, False, "<=")
        '<Orderby>
        Call tabelas_SELECT_inserirorder(l_order, "mp_statuspedidohistorico", "mp_statuspedidohistorico.dtmovimento")

        '<Tabela>
        Call tabelas_SELECT_inserirtabela(l_tabelas, "loja", "loja", 0)
        '<Campo>
        Call tabelas_SELECT_inserircampos(l_campos, "loja", "codigo")
        Call tabelas_SELECT_inserircampos(l_campos, "loja", "fantasia")

        '<Tabela>
        Call tabelas_SELECT_inserirtabela(l_tabelas, "usuario", "usuario", 0)
        '<Campo>
        Call tabelas_SELECT_inserircampos(l_campos, "usuario", "codigo")
        Call tabelas_SELECT_inserircampos(l_campos, "usuario", "descricao")

        Try
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                Me.dsPedido = select_tabelas_padrao(wn_wregcliente, l_tabelas, l_campos, l_where, l_join, l_order, l_group)
            Else
                Dim client As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                client = criar_obj_web(0)
                Me.dsPedido = client.select_tabelas_padrao(wn_wregcliente, l_tabelas, l_campos, l_where, l_join, l_order, l_group)
            End If
            Call fechar_aguardando()
            If Me.dsPedido.Tables.Count = 0 Then
                Call erro_comum("Não foi possível processar consulta.")
                Return False
            End If
            'Atualizar dataset loja para alterar retaguarda
            dsPedido.Tables("loja").Rows.Add()
            With dsPedido.Tables("loja").Rows(dsPedido.Tables("loja").Rows.Count - 1)
                .Item("codigo") = 0
                .Item("fantasia") = "RETAGUARDA"
            End With

            ' The grid is bound to the history table, so the index from wn_linhadev points into
            ' this table's rows.
            MppedidoBindingSource.DataSource = dsPedido.Tables("mp_statuspedidohistorico")
            LojaBindingSource.DataSource = dsPedido.Tables("loja")
            UsuarioBindingSource.DataSource = dsPedido.Tables("usuario")
            Return True
        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try

    End Function
    Private Sub navItens_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navItens.LinkClicked
        ' Nothing happens without a valid focused row. Otherwise the order codigo, which comes
        ' from mp_pedido.*, is stored in stMarketPlace and wc_nomeform is set to this form's name
        ' before the modal dialog opens, since the dialog takes no arguments.
        If Not linha_valida(GridView1) Then Exit Sub
        wc_nomeform = "frmMP_PedidosRecusa"
        With dsPedido.Tables("mp_statuspedidohistorico").Rows(wn_linhadev(GridView1))
            stMarketPlace.codpedido = .Item("codigo")
        End With
        frmMP_LojaAceitarRecusar.ShowDialog()
    End Sub

    Private Sub navHistorico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navHistorico.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        ' Passes both the order codigo and its cod_status through stMarketPlace before opening the
        ' history dialog modally.
        With dsPedido.Tables("mp_statuspedidohistorico").Rows(wn_linhadev(GridView1))
            stMarketPlace.codpedido = .Item("codigo")
            stMarketPlace.codstatusatual = .Item("cod_status")
        End With
        frmMP_PedidoHistorico.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints the grid as currently laid out, under a fixed title.
        Call botao_imprimir(GridControl1, GridView1, "Histórico de Movimentação de Pedidos Marketplace", True)
    End Sub


    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is saved under Me.Name, the same key that Load uses to restore it.
        Call salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Deletes the layout stored under Me.Name, so the next load has no saved layout to
        ' restore.
        Call excluir_layout_grid(Me.Name, True)
    End Sub

End Class
