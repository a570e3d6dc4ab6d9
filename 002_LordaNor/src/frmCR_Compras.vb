''' <summary>
''' Runs a purchase summary query for a chosen date range and binds the results to a grouped grid.
''' The load handler clears the grid and sets default dates, and the period button swaps dates with
''' a picker dialog through the shared stPegaData structure. The search button fills table, field,
''' join, where and group descriptor tables and passes them to select_tabelas_padrao, either locally
''' or through the web service depending on wc_tipoacesso. The returned DataSet is kept in
''' dsCompras: its compras table feeds the grid and its loja, grupo, genero and categoria tables
''' feed lookup binding sources. Print and layout buttons reuse the same grid and form name.
''' </summary>
Public Class frmCR_Compras
    ''' <summary>
    ''' Replaced as a whole on each search, so the binding sources always point at the latest
    ''' result.
    ''' </summary>
    Public dsCompras As New DataSet

    Private Sub frmCR_Compras_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The saved layout is restored first, then every row the grid holds is selected and
        ' deleted, so nothing shows until a search runs.
        carregar_layout_grid(Me.GridView1, Me.Name)
        RadioGroup2.EditValue = 1
        GridView1.SelectAll()
        GridView1.DeleteSelectedRows()

        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
    End Sub

    Private Sub fraMesAnoPeriodo_CustomButtonClick(obj As System.Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraMesAnoPeriodo.CustomButtonClick
        VariaveisPublicas.stPegaData.inicio = dtInicio.DateTime
        VariaveisPublicas.stPegaData.final = dtFinal.DateTime
        ' Reset to False so the dates are copied back only if the dialog sets confirma; a True
        ' left from an earlier run would otherwise apply unconfirmed dates.
        VariaveisPublicas.stPegaData.confirma = False

        ' Disposing the default instance first makes VB create a fresh dialog for ShowDialog.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        If VariaveisPublicas.stPegaData.confirma = True Then
            dtInicio.DateTime = VariaveisPublicas.stPegaData.inicio
            dtFinal.DateTime = VariaveisPublicas.stPegaData.final
        End If
    End Sub

    Private Sub SimpleButton5_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton5.Click
        Dim datainicio, datafinal As Date
        ' The time part is stripped, so the >= and <= filters compare against midnight of each
        ' chosen day rather than the picker's time.
        datainicio = data_sem_hora(dtInicio.DateTime)
        datafinal = data_sem_hora(dtFinal.DateTime)

        Dim dtTabelas As New DataTable("tabelas")
        Dim dtCampos As New DataTable("campos")
        Dim dtJoin As New DataTable("join")
        Dim dtWhere As New DataTable("where")
        Dim dtOrder As New DataTable("order")
        Dim dtGroup As New DataTable("group")
        tabelas_SELECT_criar(dtTabelas, dtCampos, dtJoin, dtWhere, dtOrder, dtGroup)
        ' pedcompra is aliased compras, so every entry tagged "compras" belongs to it and the
        ' result table is read back under that name. valor_total sums cost times quantity per
        ' item: items 10.00×3 and 5.00×2 give 40.00, and qtde_total gives 5.
        tabelas_SELECT_inserirtabela(dtTabelas, "pedcompra", "compras", 0)
        tabelas_SELECT_inserircampos(dtCampos, "compras", "sum(pedcompra_item.precocusto * pedcompra_item.qtde) as valor_total")
        tabelas_SELECT_inserircampos(dtCampos, "compras", "sum(pedcompra_item.qtde) as qtde_total")
        tabelas_SELECT_inserircampos(dtCampos, "compras", "pedcompra_item.cod_loja")
        tabelas_SELECT_inserircampos(dtCampos, "compras", "modelo.cod_marca")
        tabelas_SELECT_inserircampos(dtCampos, "compras", "modelo.cod_grupo")
        tabelas_SELECT_inserircampos(dtCampos, "compras", "modelo.cod_genero")
        tabelas_SELECT_inserircampos(dtCampos, "compras", "modelo.cod_categoria")
        tabelas_SELECT_inserircampos(dtCampos, "compras", "marca.descricao as descricao_marca")
        tabelas_SELECT_inserirjoin(dtJoin, "compras", "inner join pedcompra_item on pedcompra.codigo=pedcompra_item.cod_pedcompra")
        tabelas_SELECT_inserirjoin(dtJoin, "compras", "inner join modelo on pedcompra_item.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(dtJoin, "compras", "inner join marca on modelo.cod_marca=marca.codigo")

        ' Value 1 filters on dtemissao, and any other value filters on dtentrega. The print title
        ' makes the same choice.
        If RadioGroup2.EditValue = 1 Then
            tabelas_SELECT_inserirwhere(dtWhere, "compras", "dtemissao", "Date", 0, datainicio, "", 0, False, ">=")
            tabelas_SELECT_inserirwhere(dtWhere, "compras", "dtemissao", "Date", 0, datafinal, "", 0, False, "<=")
        Else
            tabelas_SELECT_inserirwhere(dtWhere, "compras", "dtentrega", "Date", 0, datainicio, "", 0, False, ">=")
            tabelas_SELECT_inserirwhere(dtWhere, "compras", "dtentrega", "Date", 0, datafinal, "", 0, False, "<=")
        End If
        ' Every selected non-aggregate column is listed here, including marca.descricao under its
        ' real name rather than its alias, as GROUP BY needs.
        tabelas_SELECT_inserirgroup(dtGroup, "compras", "pedcompra_item.cod_loja")
        tabelas_SELECT_inserirgroup(dtGroup, "compras", "modelo.cod_marca")
        tabelas_SELECT_inserirgroup(dtGroup, "compras", "modelo.cod_grupo")
        tabelas_SELECT_inserirgroup(dtGroup, "compras", "modelo.cod_genero")
        tabelas_SELECT_inserirgroup(dtGroup, "compras", "modelo.cod_categoria")
        tabelas_SELECT_inserirgroup(dtGroup, "compras", "marca.descricao")

        ' These tables get fields but no join, where or group entries, so each comes back as its
        ' own table for the lookup bindings.
        tabelas_SELECT_inserirtabela(dtTabelas, "loja", "loja", 0)
        tabelas_SELECT_inserircampos(dtCampos, "loja", "codigo")
        tabelas_SELECT_inserircampos(dtCampos, "loja", "fantasia")
        tabelas_SELECT_inserirtabela(dtTabelas, "grupo", "grupo", 0)
        tabelas_SELECT_inserircampos(dtCampos, "grupo", "codigo")
        tabelas_SELECT_inserircampos(dtCampos, "grupo", "descricao")
        tabelas_SELECT_inserirtabela(dtTabelas, "genero", "genero", 0)
        tabelas_SELECT_inserircampos(dtCampos, "genero", "codigo")
        tabelas_SELECT_inserircampos(dtCampos, "genero", "descricao")
        tabelas_SELECT_inserirtabela(dtTabelas, "categoria", "categoria", 0)
        tabelas_SELECT_inserircampos(dtCampos, "categoria", "codigo")
        tabelas_SELECT_inserircampos(dtCampos, "categoria", "descricao")

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                dsCompras = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, dtTabelas, dtCampos, dtWhere, dtJoin, dtOrder, dtGroup)
            Else
                ' The object made by New is replaced at once by the one criar_obj_web(0) returns.
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dsCompras = ws.select_tabelas_padrao(wn_wregcliente, dtTabelas, dtCampos, dtWhere, dtJoin, dtOrder, dtGroup)
            End If

            ' The wait indicator is also closed in the Catch block, so it does not stay open when
            ' the service call throws.
            fechar_aguardando()
            If dsCompras.Tables.Count = 0 Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            ' Tables are looked up by alias, and a name missing from the DataSet gives Nothing.
            Me.ComprasagrupadoBindingSource.DataSource = dsCompras.Tables("compras")
            Me.LojaresumoBindingSource.DataSource = dsCompras.Tables("loja")
            Me.GrupoBindingSource.DataSource = dsCompras.Tables("grupo")
            Me.GeneroBindingSource.DataSource = dsCompras.Tables("genero")
            Me.CategoriaBindingSource.DataSource = dsCompras.Tables("categoria")
            GridView1.CollapseAllGroups()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub navDetalhes_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDetalhes.LinkClicked
        ' The detail dialog opens only when linha_valida accepts the grid's current state.
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        frmCR_ComprasDetalhe.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        If RadioGroup2.EditValue = 1 Then
            botao_imprimir(Me.GridControl1, Me.GridView1, "Compras - Período de Compra de " + format_data(dtInicio.DateTime) + " até " + format_data(dtFinal.DateTime), True)
        Else
            botao_imprimir(Me.GridControl1, Me.GridView1, "Compras - Período de Entrega de " + format_data(dtInicio.DateTime) + " até " + format_data(dtFinal.DateTime), True)
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form also closes it.
        Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalvarLayout.Click
        ' Layouts are keyed by the form name, the same key the load handler restores from.
        salvar_layout_grid(Me.GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As System.Object, e As System.EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
