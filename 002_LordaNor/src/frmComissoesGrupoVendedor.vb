' Reports sales commission totals per store and seller group over a chosen date range. On load it
' applies the saved grid layout, sets the range from primeiro_dia(Today) to ultimo_dia(Today), and
' loads lookup tables; if that fails the form disposes itself. The search button describes a
' grouped SELECT in six DataTables, runs it, and binds the result to the grid, whose column
' summaries give the overall commission rate label. Data comes through WebServiceLocal when
' wc_tipoacesso is "D", otherwise through a SOAP client. Nav links open a detail dialog, print, or
' close; two buttons save or delete the layout.
Imports DevExpress.Data
Imports DevExpress.Utils

Public Class frmComissoesGrupoVendedor

    Public tbLoja As New DataTable
    Public tbGrupoVendedor As New DataTable
    Public tbTipo As New DataTable
    Public tbComissoes As New DataTable

    Private Sub frmComissoesGrupoVendedor_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        carregar_layout_grid(GridView1, Me.Name)
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        lblComissao.Text = ""

        ' A False result means the lookup tables are missing, so the form is disposed before it is
        ' ever shown.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If


    End Sub

    Function carrega_dataset() As Boolean

        ' If a service call throws, these tables stay empty, because the assignments below never
        ' run.
        tbLoja.Rows.Clear()
        tbGrupoVendedor.Rows.Clear()
        tbTipo.Rows.Clear()

        Try
            exibir_aguardando()

            ' The SOAP client created with New is replaced at once by the object from
            ' criar_obj_web(0).
            If wc_tipoacesso = "D" Then

                tbLoja = WebServiceLocal.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbGrupoVendedor = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "vendedor_grupo", "descricao")
                tbTipo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "venda_tipo", "codigo")

            Else

                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)

                tbLoja = ws.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbGrupoVendedor = ws.carrega_cadastro_padrao(wn_wregcliente, "vendedor_grupo", "descricao")
                tbTipo = ws.carrega_cadastro_padrao(wn_wregcliente, "venda_tipo", "codigo")

            End If

            fechar_aguardando()


            ' An empty store, group or sale-type table aborts the load. tbTipo is checked here but
            ' is not bound to any source in this form.
            If tb_Vazia(tbLoja) Or tb_Vazia(tbGrupoVendedor) Or tb_Vazia(tbTipo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaresumoBindingSource.DataSource = tbLoja
            VendedorgrupoBindingSource.DataSource = tbGrupoVendedor

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function


    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        ' The start and end dates have their time parts removed before they are used in the >= and
        ' <= filters on dtvenda.
        Dim dtini As Date = data_sem_hora(dtInicio.DateTime)
        Dim dtfin As Date = data_sem_hora(dtFinal.DateTime)

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        ' Creates the six descriptor tables that the insert calls below fill with tables, fields,
        ' joins, filters, order and grouping.
        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)

        tabelas_SELECT_inserirtabela(tabelas, "venda_cabec", "venda_cabec", 0)
        tabelas_SELECT_inserircampos(campos, "venda_cabec", "sum(venda_cabec.vlliquido) as total_venda")
        tabelas_SELECT_inserircampos(campos, "venda_cabec", "sum(venda_cabec.bccomissao) as total_bccomissao")
        ' Each sale's commission is its base times its percent rate, so a base of 200 at 5 gives
        ' 10 before summing.
        tabelas_SELECT_inserircampos(campos, "venda_cabec", "sum(venda_cabec.bccomissao * venda_cabec.comissao / 100) as total_comissao")
        tabelas_SELECT_inserircampos(campos, "venda_cabec", "venda_cabec.cod_loja")
        tabelas_SELECT_inserircampos(campos, "venda_cabec", "vendedor.cod_grupovendedor")

        tabelas_SELECT_inserirjoin(join, "venda_cabec", "inner join vendedor on venda_cabec.cod_vendedor=vendedor.codigo")

        tabelas_SELECT_inserirwhere(where, "venda_cabec", "venda_cabec.dtvenda", "Date", 0, dtini, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(where, "venda_cabec", "venda_cabec.dtvenda", "Date", 0, dtfin, "", 0, False, "<=")
        ' A cod_loja of 0 adds no store filter, so all stores are returned; any other value limits
        ' the results to that store.
        If stUsuario.cod_loja <> 0 Then
            tabelas_SELECT_inserirwhere(where, "venda_cabec", "venda_cabec.cod_loja", "Int", stUsuario.cod_loja, Today, "", 0, False, "=")
        End If

        tabelas_SELECT_inserirorder(order, "venda_cabec", "venda_cabec.cod_loja")
        tabelas_SELECT_inserirorder(order, "venda_cabec", "vendedor.cod_grupovendedor")

        ' The grouping uses the two columns that are not aggregated, so each result row is one
        ' store and seller-group pair.
        tabelas_SELECT_inserirgroup(group, "venda_cabec", "venda_cabec.cod_loja")
        tabelas_SELECT_inserirgroup(group, "venda_cabec", "vendedor.cod_grupovendedor")

        Try

            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbComissoes = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)

            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)

                tbComissoes = ws.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)

            End If

            fechar_aguardando()

            If tb_Vazia(tbComissoes) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            ComissoesBindingSource.DataSource = tbComissoes

            ' Users tied to one store see all groups expanded; otherwise the groups start
            ' collapsed.
            If stUsuario.cod_loja <> 0 Then
                GridView1.ExpandAllGroups()
            Else
                GridView1.CollapseAllGroups()
            End If

            ' The label shows a weighted rate, total commission over total base times 100. For
            ' example, 30 on a base of 600 gives 5,00. A zero base is handled separately so no
            ' division by zero occurs.
            If GridView1.Columns("total_bccomissao").SummaryItem.SummaryValue = 0 Then
                lblComissao.Text = "0,00"
            Else
                lblComissao.Text = Format(GridView1.Columns("total_comissao").SummaryItem.SummaryValue * 100 / GridView1.Columns("total_bccomissao").SummaryItem.SummaryValue, "n2")
            End If

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try


    End Sub

    Private Sub navDetalhe_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDetalhe.LinkClicked

        ' The detail dialog opens only when the grid has a valid current row.
        If linha_valida(GridView1) = False Then Exit Sub


        frmComissoesGrupoVendedorDetalhe.ShowDialog()

    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked

        ' The printed title carries the selected period.
        botao_imprimir(GridControl1, GridView1, "Relatório de Comissões por Grupo de Vendedor - Período " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), False)


    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is stored under the form's name, the same key the load step reads.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)

    End Sub
End Class
