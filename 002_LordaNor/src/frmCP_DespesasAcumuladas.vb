''' <summary>
''' Shows accumulated payable-title totals for a chosen date range, grouped by expense group and
''' subgroup in one grid and by supplier in a second grid. On load, carrega_dataset fetches the cost
''' centres, which fill both a binding source and a checked combo in the same row order; the query
''' button later relies on that order to turn checked combo items back into centre codes. The query
''' button works out a mode (wn_tipo) from the type and date radios and builds two SELECT
''' descriptions with the tabelas_SELECT_* helpers. It then sends them to the local or the web
''' service, or calls the per-centre service methods when only some centres are chosen. The detail,
''' print and other handlers read wn_tipo, tbTitulo and the grids that this query leaves behind.
''' </summary>
Public Class frmCP_DespesasAcumuladas
    ''' <summary>
    ''' Group/subgroup result of the last query; navDetalhar indexes it by grid row to read
    ''' cod_subgrupo.
    ''' </summary>
    Dim tbTitulo As New DataTable
    ''' <summary>
    ''' Supplier result of the last query, bound to the second grid.
    ''' </summary>
    Dim tbTituloFornecedor As New DataTable

    ''' <summary>
    ''' Cost centres; row n must match item n of cmbCentroCusto, because the query button maps
    ''' checked items to codes by position.
    ''' </summary>
    Dim tbCentroCusto As New DataTable
    ''' <summary>
    ''' Range copied from the date editors each time the query button runs; it is used both as
    ''' filter values and as arguments to the per-centre service calls.
    ''' </summary>
    Public wd_dtinicio, wd_dtfinal As Date
    ''' <summary>
    ''' Subgroup code of the focused group row, set just before a detail dialog is opened.
    ''' </summary>
    Public wn_subgrupoconta As Integer
    ''' <summary>
    ''' Query mode: 1 = due totals by due date, 2 = paid totals by payment date, 3 = paid totals by
    ''' due date. It stays 0 until a query has run.
    ''' </summary>
    Private wn_tipo As Integer


    ''' <summary>
    ''' If the cost centres cannot be loaded, the form disposes itself and skips all setup below.
    ''' </summary>
    Private Sub frmCP_DespesasAcumuladas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If


        ' Defaults to type 1 with date mode 1 and the current month; these values form a
        ' combination the query button accepts.
        radioTipo.EditValue = 1
        radioData.EditValue = 1
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        ' Centre mode 2 means all centres, so the combo stays disabled until radioCentro switches
        ' to 1.
        radioCentro.EditValue = 2
        cmbCentroCusto.Enabled = False

        ' Both result tables start empty, so nothing is shown until the user runs a query.
        tbTitulo.Rows.Clear()
        tbTituloFornecedor.Rows.Clear()
        cmbCentroCusto.Properties.Items.Clear()

        ' Items are added in row order and all start checked, so item index n and tbCentroCusto
        ' row n describe the same centre.
        For n = 0 To tbCentroCusto.Rows.Count - 1
            With tbCentroCusto.Rows(n)

            cmbCentroCusto.Properties.Items.Add(.Item("descricao"), True)
            


            End With
        Next
    End Sub

    ''' <summary>
    ''' Loads the cost-centre table and binds it, and returns False after showing an error when the
    ''' result is empty or a call throws. Load treats False as fatal.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbTitulo.Rows.Clear()
        tbTituloFornecedor.Rows.Clear()
        tbCentroCusto.Rows.Clear()
        Try
            exibir_aguardando()

            ' Access type "D" calls WebServiceLocal directly; any other value goes through the
            ' SOAP client.
            If wc_tipoacesso = "D" Then

                tbCentroCusto = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_ccusto", "descricao")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client from the New above is replaced by the one criar_obj_web builds.
                ws = criar_obj_web(0)

                tbCentroCusto = ws.carrega_cadastro_padrao(wn_wregcliente, "cp_ccusto", "descricao")
            End If

            ' The waiting indicator is closed both here and in the Catch, so it never stays open
            ' after a failure.
            fechar_aguardando()
            ' An empty centre list counts as a load failure, just like an exception.
            If tb_Vazia(tbCentroCusto) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                CpccustoBindingSource.DataSource = tbCentroCusto
            End If

            Return True

        Catch ex As Exception
            fechar_aguardando()

            erro_comum(ex.Message)
            Return False

        End Try

    End Function


    ''' <summary>
    ''' Runs the report: it checks the radio combination, works out the centre filter and wn_tipo,
    ''' builds two query descriptions and fetches and binds both result tables.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim wc_tipocentro As String


        ' The fields are updated before validation, so a rejected query still changes wd_dtinicio
        ' and wd_dtfinal.
        wd_dtinicio = dtInicio.DateTime
        wd_dtfinal = dtFinal.DateTime

        ' Type 1 with payment date is the only rejected combination; the other three map to
        ' wn_tipo 1, 2 and 3 below.
        If radioTipo.EditValue = 1 And radioData.EditValue = 2 Then
            mensagem("Atenção!", "Não pode ser feita consulta de Despesas a Pagar por data de Pagamento.")
            Exit Sub
        End If

       

        ' "T" means no centre filter and "V" means a chosen subset; it stays "T" whenever
        ' radioCentro is not 1, whatever is checked.
        wc_tipocentro = "T"
        Dim wn_qtdcentroescolhido As Integer = 0


        ' One-column table of the checked centre codes, sent only to the per-centre service
        ' methods.
        Dim Dscentro As New DataTable("custo")
        Dscentro.Columns.Add("codigo", GetType(Integer))

        For n = 0 To cmbCentroCusto.Properties.Items.Count - 1
            If cmbCentroCusto.Properties.Items(n).CheckState = CheckState.Checked Then
                Dscentro.Rows.Add()
                ' The code is read from tbCentroCusto by the combo index, which depends on the
                ' order set up in Load.
                Dscentro.Rows(Dscentro.Rows.Count - 1).Item("codigo") = tbCentroCusto.Rows(n).Item("codigo")
                wn_qtdcentroescolhido += 1
            End If
        Next

        If radioCentro.EditValue = 1 Then
            If wn_qtdcentroescolhido = 0 Then
                mensagem("Atenção!", "Escolha pelo menos 1 Centro de Custo.")
                Exit Sub
            Else
                ' Checking every centre is treated as no filter. For example, with 5 centres, 3
                ' checked gives "V" and 5 checked stays "T".
                If wn_qtdcentroescolhido <> tbCentroCusto.Rows.Count Then
                    wc_tipocentro = "V"
                End If
            End If

        End If

        ' With no filter the list is emptied, so a "T" query never carries centre codes.
        If wc_tipocentro = "T" Then
            Dscentro.Rows.Clear()
        End If

        ' Each accepted radio pair sets exactly one mode; the rejected pair has already returned,
        ' so wn_tipo is never left stale from an earlier run here.
        If radioTipo.EditValue = 1 And radioData.EditValue = 1 Then
            wn_tipo = 1
        End If


        If radioTipo.EditValue = 2 And radioData.EditValue = 2 Then
            wn_tipo = 2
        End If

        If radioTipo.EditValue = 2 And radioData.EditValue = 1 Then
            wn_tipo = 3
        End If


        ' First description: totals per group and subgroup, with cod_subgrupo kept so the detail
        ' dialog can use it.
        Dim tabelas_l As New DataTable("tabelas")
        Dim campos_l As New DataTable("campos")
        Dim join_l As New DataTable("join")
        Dim where_l As New DataTable("where")
        Dim order_l As New DataTable("order")
        Dim group_l As New DataTable("group")


        ' The six tables must be created by this helper before any inserir call adds rows to them.
        Call tabelas_SELECT_criar(tabelas_l, campos_l, join_l, where_l, order_l, group_l)


        Call tabelas_SELECT_inserirtabela(tabelas_l, "cp_titulo", "cp_titulo", 0)

        ' The three modes share the same joins, order and grouping; they differ only in the summed
        ' column, the status value and the date column filtered.
        Select Case wn_tipo
            Case 1
                ' Mode 1 sums vloriginal over titles with status 1 whose due date lies in the
                ' range.
                Call tabelas_SELECT_inserircampos(campos_l, "cp_titulo", "sum(vloriginal) as valor")
                Call tabelas_SELECT_inserircampos(campos_l, "cp_titulo", "cp_grupo.descricao as grupo_descricao")
                Call tabelas_SELECT_inserircampos(campos_l, "cp_titulo", "cp_subgrupo.descricao as subgrupo_descricao")
                Call tabelas_SELECT_inserircampos(campos_l, "cp_titulo", "cp_nota.cod_subgrupo")

                Call tabelas_SELECT_inserirjoin(join_l, "cp_titulo", "inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo")
                Call tabelas_SELECT_inserirjoin(join_l, "cp_titulo", "inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo")
                Call tabelas_SELECT_inserirjoin(join_l, "cp_titulo", "inner join cp_grupo on cp_subgrupo.cod_grupo=cp_grupo.codigo")

                ' Parameter 5 holds the integer compared for "Int" rows and parameter 6 the date
                ' for "Date" rows; the other one is filler.
                Call tabelas_SELECT_inserirwhere(where_l, "cp_titulo", "cod_status", "Int", 1, Today, "", 0, False, "=")
                Call tabelas_SELECT_inserirwhere(where_l, "cp_titulo", "dtvencimento", "Date", 0, wd_dtinicio, "", 0, False, ">=")
                Call tabelas_SELECT_inserirwhere(where_l, "cp_titulo", "dtvencimento", "Date", 0, wd_dtfinal, "", 0, False, "<=")

                Call tabelas_SELECT_inserirorder(order_l, "cp_titulo", "cp_grupo.descricao")
                Call tabelas_SELECT_inserirorder(order_l, "cp_titulo", "cp_subgrupo.descricao")

                Call tabelas_SELECT_inserirgroup(group_l, "cp_titulo", "cp_grupo.descricao")
                Call tabelas_SELECT_inserirgroup(group_l, "cp_titulo", "cp_subgrupo.descricao")
                Call tabelas_SELECT_inserirgroup(group_l, "cp_titulo", "cp_nota.cod_subgrupo")


            ' Mode 2 sums vlpago over titles with status 2 whose payment date lies in the range.
            Case 2
                Call tabelas_SELECT_inserircampos(campos_l, "cp_titulo", "sum(vlpago) as valor")
                Call tabelas_SELECT_inserircampos(campos_l, "cp_titulo", "cp_grupo.descricao as grupo_descricao")
                Call tabelas_SELECT_inserircampos(campos_l, "cp_titulo", "cp_subgrupo.descricao as subgrupo_descricao")
                Call tabelas_SELECT_inserircampos(campos_l, "cp_titulo", "cp_nota.cod_subgrupo")

                Call tabelas_SELECT_inserirjoin(join_l, "cp_titulo", "inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo")
                Call tabelas_SELECT_inserirjoin(join_l, "cp_titulo", "inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo")
                Call tabelas_SELECT_inserirjoin(join_l, "cp_titulo", "inner join cp_grupo on cp_subgrupo.cod_grupo=cp_grupo.codigo")

                Call tabelas_SELECT_inserirwhere(where_l, "cp_titulo", "cod_status", "Int", 2, Today, "", 0, False, "=")
                Call tabelas_SELECT_inserirwhere(where_l, "cp_titulo", "dtpagamento", "Date", 0, wd_dtinicio, "", 0, False, ">=")
                Call tabelas_SELECT_inserirwhere(where_l, "cp_titulo", "dtpagamento", "Date", 0, wd_dtfinal, "", 0, False, "<=")

                Call tabelas_SELECT_inserirorder(order_l, "cp_titulo", "cp_grupo.descricao")
                Call tabelas_SELECT_inserirorder(order_l, "cp_titulo", "cp_subgrupo.descricao")

                Call tabelas_SELECT_inserirgroup(group_l, "cp_titulo", "cp_grupo.descricao")
                Call tabelas_SELECT_inserirgroup(group_l, "cp_titulo", "cp_subgrupo.descricao")
                Call tabelas_SELECT_inserirgroup(group_l, "cp_titulo", "cp_nota.cod_subgrupo")

            ' Mode 3 sums vlpago with status 2 but filters on the due date, like mode 1.
            Case 3
                Call tabelas_SELECT_inserircampos(campos_l, "cp_titulo", "sum(vlpago) as valor")
                Call tabelas_SELECT_inserircampos(campos_l, "cp_titulo", "cp_grupo.descricao as grupo_descricao")
                Call tabelas_SELECT_inserircampos(campos_l, "cp_titulo", "cp_subgrupo.descricao as subgrupo_descricao")
                Call tabelas_SELECT_inserircampos(campos_l, "cp_titulo", "cp_nota.cod_subgrupo")

                Call tabelas_SELECT_inserirjoin(join_l, "cp_titulo", "inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo")
                Call tabelas_SELECT_inserirjoin(join_l, "cp_titulo", "inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo")
                Call tabelas_SELECT_inserirjoin(join_l, "cp_titulo", "inner join cp_grupo on cp_subgrupo.cod_grupo=cp_grupo.codigo")

                Call tabelas_SELECT_inserirwhere(where_l, "cp_titulo", "cod_status", "Int", 2, Today, "", 0, False, "=")
                Call tabelas_SELECT_inserirwhere(where_l, "cp_titulo", "dtvencimento", "Date", 0, wd_dtinicio, "", 0, False, ">=")
                Call tabelas_SELECT_inserirwhere(where_l, "cp_titulo", "dtvencimento", "Date", 0, wd_dtfinal, "", 0, False, "<=")

                Call tabelas_SELECT_inserirorder(order_l, "cp_titulo", "cp_grupo.descricao")
                Call tabelas_SELECT_inserirorder(order_l, "cp_titulo", "cp_subgrupo.descricao")

                Call tabelas_SELECT_inserirgroup(group_l, "cp_titulo", "cp_grupo.descricao")
                Call tabelas_SELECT_inserirgroup(group_l, "cp_titulo", "cp_subgrupo.descricao")
                Call tabelas_SELECT_inserirgroup(group_l, "cp_titulo", "cp_nota.cod_subgrupo")

        End Select

        ' Second description: the same totals split by supplier name, group and subgroup.
        Dim tabelas_Lf As New DataTable("tabelas")
        Dim campos_lf As New DataTable("campos")
        Dim join_lf As New DataTable("join")
        Dim where_lf As New DataTable("where")
        Dim order_lf As New DataTable("order")
        Dim group_lf As New DataTable("group")


        Call tabelas_SELECT_criar(tabelas_Lf, campos_lf, join_lf, where_lf, order_lf, group_lf)


        ' The supplier query ignores cod_subgrupo, so the second grid cannot feed the detail
        ' dialog.
        Call tabelas_SELECT_inserirtabela(tabelas_Lf, "cp_titulo", "cp_titulo", 0)

        Select Case wn_tipo
            Case 1
                Call tabelas_SELECT_inserircampos(campos_lf, "cp_titulo", "sum(vloriginal) as valor")
                Call tabelas_SELECT_inserircampos(campos_lf, "cp_titulo", "fornecedor.fantasia")
                Call tabelas_SELECT_inserircampos(campos_lf, "cp_titulo", "cp_grupo.descricao as grupo_descricao")
                Call tabelas_SELECT_inserircampos(campos_lf, "cp_titulo", "cp_subgrupo.descricao as subgrupo_descricao")


                Call tabelas_SELECT_inserirjoin(join_lf, "cp_titulo", "inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo")
                Call tabelas_SELECT_inserirjoin(join_lf, "cp_titulo", "inner join fornecedor on cp_nota.cod_fornecedor=fornecedor.codigo")
                ' Here the group is joined through cp_nota.cod_grupo, while the first query joins
                ' it through the subgroup's cod_grupo.
                Call tabelas_SELECT_inserirjoin(join_lf, "cp_titulo", "inner join cp_grupo on cp_nota.cod_grupo=cp_grupo.codigo")
                Call tabelas_SELECT_inserirjoin(join_lf, "cp_titulo", "inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo")

                ' The status column is qualified with cp_titulo because the joined tables could
                ' make a bare cod_status ambiguous.
                Call tabelas_SELECT_inserirwhere(where_lf, "cp_titulo", "cp_titulo.cod_status", "Int", 1, Today, "", 0, False, "=")
                Call tabelas_SELECT_inserirwhere(where_lf, "cp_titulo", "dtvencimento", "Date", 0, wd_dtinicio, "", 0, False, ">=")
                Call tabelas_SELECT_inserirwhere(where_lf, "cp_titulo", "dtvencimento", "Date", 0, wd_dtfinal, "", 0, False, "<=")

                Call tabelas_SELECT_inserirorder(order_lf, "cp_titulo", "fornecedor.fantasia")

                Call tabelas_SELECT_inserirgroup(group_lf, "cp_titulo", "fornecedor.fantasia")
                Call tabelas_SELECT_inserirgroup(group_lf, "cp_titulo", "cp_grupo.descricao")
                Call tabelas_SELECT_inserirgroup(group_lf, "cp_titulo", "cp_subgrupo.descricao ")


            Case 2
                Call tabelas_SELECT_inserircampos(campos_lf, "cp_titulo", "sum(vlpago) as valor")
                Call tabelas_SELECT_inserircampos(campos_lf, "cp_titulo", "fornecedor.fantasia")
                Call tabelas_SELECT_inserircampos(campos_lf, "cp_titulo", "cp_grupo.descricao as grupo_descricao")
                Call tabelas_SELECT_inserircampos(campos_lf, "cp_titulo", "cp_subgrupo.descricao as subgrupo_descricao")

                Call tabelas_SELECT_inserirjoin(join_lf, "cp_titulo", "inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo")
                Call tabelas_SELECT_inserirjoin(join_lf, "cp_titulo", "inner join fornecedor on cp_nota.cod_fornecedor=fornecedor.codigo")
                Call tabelas_SELECT_inserirjoin(join_lf, "cp_titulo", "inner join cp_grupo on cp_nota.cod_grupo=cp_grupo.codigo")
                Call tabelas_SELECT_inserirjoin(join_lf, "cp_titulo", "inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo")

                Call tabelas_SELECT_inserirwhere(where_lf, "cp_titulo", "cp_titulo.cod_status", "Int", 2, Today, "", 0, False, "=")
                Call tabelas_SELECT_inserirwhere(where_lf, "cp_titulo", "dtpagamento", "Date", 0, wd_dtinicio, "", 0, False, ">=")
                Call tabelas_SELECT_inserirwhere(where_lf, "cp_titulo", "dtpagamento", "Date", 0, wd_dtfinal, "", 0, False, "<=")

                Call tabelas_SELECT_inserirorder(order_lf, "cp_titulo", "fornecedor.fantasia")

                Call tabelas_SELECT_inserirgroup(group_lf, "cp_titulo", "fornecedor.fantasia")
                Call tabelas_SELECT_inserirgroup(group_lf, "cp_titulo", "cp_grupo.descricao")
                Call tabelas_SELECT_inserirgroup(group_lf, "cp_titulo", "cp_subgrupo.descricao ")

            Case 3
                Call tabelas_SELECT_inserircampos(campos_lf, "cp_titulo", "sum(vlpago) as valor")
                Call tabelas_SELECT_inserircampos(campos_lf, "cp_titulo", "fornecedor.fantasia")
                Call tabelas_SELECT_inserircampos(campos_lf, "cp_titulo", "cp_grupo.descricao as grupo_descricao")
                Call tabelas_SELECT_inserircampos(campos_lf, "cp_titulo", "cp_subgrupo.descricao as subgrupo_descricao")
                Call tabelas_SELECT_inserirjoin(join_lf, "cp_titulo", "inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo")
                Call tabelas_SELECT_inserirjoin(join_lf, "cp_titulo", "inner join fornecedor on cp_nota.cod_fornecedor=fornecedor.codigo")
                Call tabelas_SELECT_inserirjoin(join_lf, "cp_titulo", "inner join cp_grupo on cp_nota.cod_grupo=cp_grupo.codigo")
                Call tabelas_SELECT_inserirjoin(join_lf, "cp_titulo", "inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo")

                Call tabelas_SELECT_inserirwhere(where_lf, "cp_titulo", "cp_titulo.cod_status", "Int", 2, Today, "", 0, False, "=")
                Call tabelas_SELECT_inserirwhere(where_lf, "cp_titulo", "dtvencimento", "Date", 0, wd_dtinicio, "", 0, False, ">=")
                Call tabelas_SELECT_inserirwhere(where_lf, "cp_titulo", "dtvencimento", "Date", 0, wd_dtfinal, "", 0, False, "<=")

                Call tabelas_SELECT_inserirorder(order_lf, "cp_titulo", "fornecedor.fantasia")

                Call tabelas_SELECT_inserirgroup(group_lf, "cp_titulo", "fornecedor.fantasia")
                Call tabelas_SELECT_inserirgroup(group_lf, "cp_titulo", "cp_grupo.descricao")
                Call tabelas_SELECT_inserirgroup(group_lf, "cp_titulo", "cp_subgrupo.descricao ")
        End Select


        ' Old results are cleared before fetching, so an exception below leaves the tables empty.
        tbTitulo.Rows.Clear()
        tbTituloFornecedor.Rows.Clear()
        Try

            exibir_aguardando()
            If wc_tipoacesso = "D" Then

                ' With no centre filter the generic SELECT is sent. Otherwise dedicated service
                ' methods take the range, wn_tipo and Dscentro and ignore the descriptions built
                ' above.
                If wc_tipocentro = "T" Then
                    tbTitulo = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas_l, campos_l, where_l, join_l, order_l, group_l)
                    tbTituloFornecedor = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas_Lf, campos_lf, where_lf, join_lf, order_lf, group_lf)
                Else
                    tbTitulo = WebServiceLocal.dsPagar_despesas_acumuladas_centro_varios(wn_wregcliente, wd_dtinicio, wd_dtfinal, wn_tipo, Dscentro)
                    tbTituloFornecedor = WebServiceLocal.dsPagar_despesas_acumuladas_centro_varios_fornecedor(wn_wregcliente, wd_dtinicio, wd_dtfinal, wn_tipo, Dscentro)

                End If


            Else
                ' As in carrega_dataset, the client from New is replaced by the result of
                ' criar_obj_web(0).
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)

                If wc_tipocentro = "T" Then
                    tbTitulo = ws.select_tabelas_padrao_unica(wn_wregcliente, tabelas_l, campos_l, where_l, join_l, order_l, group_l)
                    tbTituloFornecedor = ws.select_tabelas_padrao_unica(wn_wregcliente, tabelas_Lf, campos_lf, where_lf, join_lf, order_lf, group_lf)

                Else
                    tbTitulo = ws.dsPagar_despesas_acumuladas_centro_varios(wn_wregcliente, wd_dtinicio, wd_dtfinal, wn_tipo, Dscentro)
                    tbTituloFornecedor = ws.dsPagar_despesas_acumuladas_centro_varios_fornecedor(wn_wregcliente, wd_dtinicio, wd_dtfinal, wn_tipo, Dscentro)

                End If


            End If
            fechar_aguardando()


            ' Only tbTitulo is checked for emptiness; when it has rows the supplier table is bound
            ' even if it is empty.
            If tb_Vazia(tbTitulo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            Else
                DespesasacumuladasBindingSource.DataSource = tbTitulo
                DespesasacumuladasfornecedorBindingSource.DataSource = tbTituloFornecedor
                ' The captions follow radioTipo, so modes 2 and 3 both read "Valor Pago".
                Select Case radioTipo.EditValue

                    Case 1
                        GridView1.Columns("valor").Caption = "Valor à Pagar"
                        GridView2.Columns("valor").Caption = "Valor à Pagar"
                    Case 2
                        GridView1.Columns("valor").Caption = "Valor Pago"
                        GridView2.Columns("valor").Caption = "Valor Pago"
                End Select
                ' Groups are collapsed so the grid opens showing only group-level summaries.
                GridView1.Focus()
                GridView1.CollapseAllGroups()


                End If

        Catch ex As Exception
            ' Any failure closes the waiting indicator and shows the message, leaving the grids
            ' bound to their previous data sources.
            fechar_aguardando()
            erro_comum(ex.Message)

        End Try


    End Sub

    
    ''' <summary>
    ''' Opens a detail dialog for the focused group/subgroup row, which only works from the first
    ''' tab.
    ''' </summary>
    Private Sub navDetalhar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDetalhar.LinkClicked
        If XtraTabControl1.SelectedTabPageIndex <> 0 Then
            mensagem("Atenção!", "Selecione a aba Grupo/Subgrupo.")
            Exit Sub
        End If

        ' Stops when the grid has no usable focused row, so the tbTitulo lookup below has a row to
        ' read.
        If Not linha_valida(GridView1) Then Exit Sub

        ' The row index from wn_linhadev is used directly as a tbTitulo row index, so grid rows
        ' and table rows must line up.
        wn_subgrupoconta = tbTitulo.Rows(wn_linhadev(GridView1)).Item("cod_subgrupo")



        ' wn_tipo is the mode of the last query run, not of the current radio values; with 0 no
        ' case matches and nothing opens.
        Select Case wn_tipo
            Case 1  ' A pagar por vencimento
                frmCP_DespesasAcumuladasDetalhePagar.ShowDialog()
            Case 2    ' Pago por pagamento
                frmCP_DespesasAcumuladasDetalhePago.ShowDialog()
            Case 3  ' Pago por vencimento
                mensagem("Atenção!", "Detalhamento disponível apenas para Tipo:Pagar/Periodo:Vencimento ou Tipo:Pago/Período:Pagamento.")
        End Select

       

    End Sub

  
    ''' <summary>
    ''' Prints the grid on the active tab, with a title built from the current radio values and date
    ''' editors.
    ''' </summary>
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' An unmatched radioData value leaves this empty, so the title simply has no period text.
        Dim wc_tipodata As String = ""
        Select Case radioData.EditValue
            Case 1
                wc_tipodata = "Período Vencimento de "
            Case 2
                wc_tipodata = "Período Pagamento de "
        End Select

        ' Tab 0 holds the group grid; any other tab prints the supplier grid.
        If XtraTabControl1.SelectedTabPageIndex = 0 Then
            Select Case radioTipo.EditValue
                Case 1
                    botao_imprimir(GridControl1, GridView1, "Contas à Pagar Acumuladas - " & wc_tipodata & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), False)

                Case 2
                    botao_imprimir(GridControl1, GridView1, "Contas Pagas Acumuladas - " & wc_tipodata & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), False)
            End Select
        Else
            Select Case radioTipo.EditValue
                Case 1
                    botao_imprimir(GridControl2, GridView2, "Contas à Pagar Acumuladas - " & wc_tipodata & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), False)

                Case 2
                    botao_imprimir(GridControl2, GridView2, "Contas Pagas Acumuladas - " & wc_tipodata & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), False)
            End Select
        End If


    End Sub

   
    ''' <summary>
    ''' Enables the centre combo only in centre mode 1, the only mode in which checked items affect
    ''' the query.
    ''' </summary>
    Private Sub radioCentro_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioCentro.SelectedIndexChanged
        If radioCentro.EditValue = 1 Then
            cmbCentroCusto.Enabled = True
        Else
            cmbCentroCusto.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Disposing closes the form and releases its controls and tables.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

   
End Class
