''' <summary>
''' Shows, per model color, the stock and the local price (modelo_cor.precovenda) beside the
''' marketplace prices (mp_modelo_cor.preco and precoesp) in a grid. On load the saved grid layout
''' is restored, then filtrar_tabela describes a grouped SELECT in helper DataTables and sends it to
''' a web service. The result goes into tbPrecos and is bound to the grid through
''' ComparacaoprecosBindingSource. If the query fails or returns nothing, the form disposes itself
''' before it is used. The links export the grid or close the form, and the buttons save or delete
''' the grid layout stored under the form's name.
''' </summary>
Public Class frmMP_ComparacaoPrecos
    Dim tbPrecos As New DataTable
    Private Sub frmMP_ComparacaoPrecos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The layout is applied before the query runs and is keyed by Me.Name, the same key that
        ' the save and delete buttons use.
        carregar_layout_grid(GridView2, Me.Name)
        ' Disposing inside Load closes the form at once, so a failed or empty query never leaves
        ' an empty grid open.
        If filtrar_tabela() = False Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when the service returned rows and they were bound. Every failure path
    ''' shows a message and returns False.
    ''' </summary>
    Function filtrar_tabela() As Boolean
        Dim wtb_tabelas As New DataTable("tabelas")
        Dim wtb_campos As New DataTable("campos")
        Dim wtb_join As New DataTable("join")
        Dim wtb_where As New DataTable("where")
        Dim wtb_order As New DataTable("order")
        Dim wtb_group As New DataTable("group")

        ' wtb_where is created but never filled, so the query has no filter and covers every
        ' mp_modelo_cor row that passes the inner joins.
        tabelas_SELECT_criar(wtb_tabelas, wtb_campos, wtb_join, wtb_where, wtb_order, wtb_group)

        tabelas_SELECT_inserirtabela(wtb_tabelas, "mp_modelo_cor", "mp_modelo_cor", 0)

        ' isnull turns the sum into 0 for models with no estoque rows, which the left join keeps
        ' as nulls.
        tabelas_SELECT_inserircampos(wtb_campos, "mp_modelo_cor", "isnull(sum(estoque.qtde),0) as qtd_estoque")
        tabelas_SELECT_inserircampos(wtb_campos, "mp_modelo_cor", "modelo.descricao as modelo_descricao")
        tabelas_SELECT_inserircampos(wtb_campos, "mp_modelo_cor", "mp_modelo_cor.cormp")
        tabelas_SELECT_inserircampos(wtb_campos, "mp_modelo_cor", "marca.descricao as marca_descricao")
        tabelas_SELECT_inserircampos(wtb_campos, "mp_modelo_cor", "grupo.descricao as grupo_descricao")
        tabelas_SELECT_inserircampos(wtb_campos, "mp_modelo_cor", "genero.descricao as genero_descricao")
        tabelas_SELECT_inserircampos(wtb_campos, "mp_modelo_cor", "categoria.descricao as categoria_descricao")
        tabelas_SELECT_inserircampos(wtb_campos, "mp_modelo_cor", "modelo_cor.precovenda")
        tabelas_SELECT_inserircampos(wtb_campos, "mp_modelo_cor", "mp_modelo_cor.preco")
        tabelas_SELECT_inserircampos(wtb_campos, "mp_modelo_cor", "mp_modelo_cor.precoesp")
        ' Only precovenda and preco are compared. For example, 99.90 vs 99.90 gives 'Igual' and
        ' 99.90 vs 109.90 gives 'Diferente'. If either price is null, the comparison is unknown
        ' and the else branch gives 'Igual'.
        tabelas_SELECT_inserircampos(wtb_campos, "mp_modelo_cor", "case when modelo_cor.precovenda<>mp_modelo_cor.preco then 'Diferente' else 'Igual' end as comparacao")

        tabelas_SELECT_inserirjoin(wtb_join, "mp_modelo_cor", "inner join modelo_cor on mp_modelo_cor.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(wtb_join, "mp_modelo_cor", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(wtb_join, "mp_modelo_cor", "inner join marca on modelo.cod_marca=marca.codigo")
        tabelas_SELECT_inserirjoin(wtb_join, "mp_modelo_cor", "inner join grupo on modelo.cod_grupo=grupo.codigo")
        tabelas_SELECT_inserirjoin(wtb_join, "mp_modelo_cor", "inner join genero on modelo.cod_genero=genero.codigo")
        tabelas_SELECT_inserirjoin(wtb_join, "mp_modelo_cor", "inner join categoria on modelo.cod_categoria=categoria.codigo")
        ' Stock is joined by model, not by color, so every color row of one model sums that
        ' model's whole stock.
        tabelas_SELECT_inserirjoin(wtb_join, "mp_modelo_cor", "left join estoque on modelo.codigo=estoque.cod_modelo")

        ' Every non-aggregated field listed above must also appear here, or the grouped query
        ' fails on the server.
        tabelas_SELECT_inserirgroup(wtb_group, "mp_modelo_cor", "modelo.descricao")
        tabelas_SELECT_inserirgroup(wtb_group, "mp_modelo_cor", "mp_modelo_cor.cormp")
        tabelas_SELECT_inserirgroup(wtb_group, "mp_modelo_cor", "marca.descricao")
        tabelas_SELECT_inserirgroup(wtb_group, "mp_modelo_cor", "grupo.descricao")
        tabelas_SELECT_inserirgroup(wtb_group, "mp_modelo_cor", "genero.descricao")
        tabelas_SELECT_inserirgroup(wtb_group, "mp_modelo_cor", "categoria.descricao")
        tabelas_SELECT_inserirgroup(wtb_group, "mp_modelo_cor", "modelo_cor.precovenda")
        tabelas_SELECT_inserirgroup(wtb_group, "mp_modelo_cor", "mp_modelo_cor.preco")
        tabelas_SELECT_inserirgroup(wtb_group, "mp_modelo_cor", "mp_modelo_cor.precoesp")

        tabelas_SELECT_inserirorder(wtb_order, "mp_modelo_cor", "modelo.descricao")
        tabelas_SELECT_inserirorder(wtb_order, "mp_modelo_cor", "mp_modelo_cor.cormp")

        tbPrecos.Rows.Clear()
        Try
            exibir_aguardando()

            ' Access type "D" calls WebServiceLocal directly. Any other value builds the online
            ' client through criar_obj_web(0). Both calls take the same arguments in the same
            ' order.
            If wc_tipoacesso = "D" Then
                tbPrecos = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, wtb_tabelas, wtb_campos, wtb_where, wtb_join, wtb_order, wtb_group)
            Else
                Dim ws_local As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_local = criar_obj_web(0)   'chamada webservice online
                tbPrecos = ws_local.select_tabelas_padrao_unica(wn_wregcliente, wtb_tabelas, wtb_campos, wtb_where, wtb_join, wtb_order, wtb_group)
            End If


            fechar_aguardando()
            ' An empty result is treated as a failure, so the form closes after the message.
            If tb_Vazia(tbPrecos) = True Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            ComparacaoprecosBindingSource.DataSource = tbPrecos

            Return True
        Catch ex As Exception
            ' The wait indicator is closed before the message, so it does not stay open behind the
            ' error.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub navExportar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExportar.LinkClicked
        botao_imprimir(GridControl2, GridView2, "Comparação de Preços (LordaNor x Marketplace)", True)

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView2, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
