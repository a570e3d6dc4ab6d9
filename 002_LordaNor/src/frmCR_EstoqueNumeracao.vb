' Summarises stock quantity per store, category, subcategory and size, optionally for one brand.
' Loading restores the saved grid layout and fetches five lookup tables into binding sources
' through one of two services, chosen by the access type. The search button describes a grouped
' SELECT in six DataTables, sends it through the same service pair and binds the summed result to
' the grid. The detail action copies the selected row's store and size codes and names into public
' fields before opening the detail dialog.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraNavBar
Imports System.Data.OleDb
Imports RestSharp
Imports DevExpress.XtraGrid
Imports System.Security.Cryptography
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraRichEdit.Layout
Imports Newtonsoft.Json
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI

Public Class frmCR_EstoqueNumeracao
    ''' <summary>
    ''' Lookup tables keyed by name; navDetalhar later reads "loja" and "tamanho" from it to turn
    ''' codes into names.
    ''' </summary>
    Public dsTabelas As New DataSet
    ''' <summary>
    ''' Result of the last search; navDetalhar indexes its rows with the value wn_linhadev returns
    ''' for the grid.
    ''' </summary>
    Private tbEstoqueNumeracao As New DataTable
    Public wn_codloja As Integer
    Public wn_codtamanho As Integer
    Public wc_loja As String
    Public wc_tamanho As String
    Private Sub frmCR_EstoqueNumeracao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call carregar_layout_grid(Me.GridView1, Me.Name)
        ' Value 2 is the no-brand-filter option; only value 1 enables the brand picker, so it
        ' starts disabled.
        optMarca.EditValue = 2
        Me.LookUpEdit1.Enabled = False
        ' A failed load closes the form at once instead of leaving it with empty lookups.
        If Me.carregar_dataset = False Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub
    Public Function carregar_dataset() As Boolean
        Dim tb As New dsApoio.TabelasSelectDataTable
        inserir_pedido_select(tb, "marca", "marca", "*", "", 0, "", 0, "descricao", "", "")
        inserir_pedido_select(tb, "loja", "loja", "codigo,fantasia", "", 0, "", 0, "fantasia", "", "")
        inserir_pedido_select(tb, "categoria", "categoria", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tb, "subcategoria", "subcategoria", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tb, "tamanho", "tamanho", "*", "", 0, "", 0, "codigo", "", "")
        dsTabelas.Tables.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly; any other value goes through the
            ' SOAP client, with the same arguments.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(VariaveisPublicas.wn_wregcliente, tb)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client built on the line above is replaced by the one criar_obj_web returns;
                ' the search uses argument 5 instead of 0.
                ws = criar_obj_web(0)
                dsTabelas = ws.carrega_lista_tabelas(VariaveisPublicas.wn_wregcliente, tb)
            End If
            fechar_aguardando()
            ' An empty DataSet counts as a server failure.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            MarcaBindingSource.DataSource = dsTabelas.Tables("marca")
            CategoriaBindingSource.DataSource = dsTabelas.Tables("categoria")
            SubcategoriaBindingSource.DataSource = dsTabelas.Tables("subcategoria")
            TamanhoBindingSource.DataSource = dsTabelas.Tables("tamanho")
            LojaBindingSource.DataSource = dsTabelas.Tables("loja")
            ' Preselects the first brand; if "marca" has no rows, Rows(0) throws and the Catch
            ' returns False, so the form closes.
            LookUpEdit1.EditValue = dsTabelas.Tables("marca").Rows(0).Item("codigo")
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Zero means all brands; the brand condition is added only when this is nonzero.
        Dim n_codfiltro As Integer = 0
        If optMarca.EditValue = 1 Then
            n_codfiltro = LookUpEdit1.EditValue
        End If
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")
        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)
        tabelas_SELECT_inserirtabela(tbTabelas, "estoque", "estoque", 0)
        ' The four plain columns here must be the same four grouped below, or the sum query is not
        ' valid SQL.
        tabelas_SELECT_inserircampos(tbCampos, "estoque", "sum(estoque.qtde) as qtdtotal")
        tabelas_SELECT_inserircampos(tbCampos, "estoque", "cod_loja")
        tabelas_SELECT_inserircampos(tbCampos, "estoque", "cod_categoria")
        tabelas_SELECT_inserircampos(tbCampos, "estoque", "cod_subcategoria")
        tabelas_SELECT_inserircampos(tbCampos, "estoque", "cod_tamanho")

        ' The modelo join supplies modelo.cod_marca for the brand filter; inner joins leave out
        ' stock rows that have no matching modelo or produto.
        tabelas_SELECT_inserirjoin(tbJoin, "estoque", "inner join modelo on estoque.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "estoque", "inner join produto on estoque.cod_produto=produto.codigo")
        If n_codfiltro <> 0 Then
            tabelas_SELECT_inserirwhere(tbWhere, "estoque", "modelo.cod_marca", "Int", n_codfiltro, Today, "", 0, False, "=")
        End If
        tabelas_SELECT_inserirgroup(tbGroup, "estoque", "cod_loja")
        tabelas_SELECT_inserirgroup(tbGroup, "estoque", "cod_categoria")
        tabelas_SELECT_inserirgroup(tbGroup, "estoque", "cod_subcategoria")
        tabelas_SELECT_inserirgroup(tbGroup, "estoque", "cod_tamanho")
        ' Clearing the bound table empties the grid before the query; the variable is then
        ' replaced by the returned table.
        tbEstoqueNumeracao.Rows.Clear()
        Try
            exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbEstoqueNumeracao = WebServiceLocal.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(5)
                tbEstoqueNumeracao = ws.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            End If
            fechar_aguardando()
            ' On an empty result the binding source keeps the old table, which is now cleared, so
            ' the grid stays empty.
            If tb_Vazia(tbEstoqueNumeracao) = True Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
            EstoquenumeracaoBindingSource.DataSource = tbEstoqueNumeracao
            ' Starts with every group collapsed so the first view shows only the group summaries.
            GridView1.CollapseAllGroups()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optMarca.SelectedIndexChanged
        If optMarca.EditValue = 1 Then
            Me.LookUpEdit1.Enabled = True
        Else
            Me.LookUpEdit1.Enabled = False
        End If
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        If optMarca.EditValue = 1 Then
            ' With a brand filter on, the picker's display text is added to the report title.
            Call botao_imprimir(GridControl1, GridView1, "Estoque por Numeração - " + LookUpEdit1.Text, True)
        Else
            Call botao_imprimir(GridControl1, GridView1, "Estoque por Numeração", True)
        End If
    End Sub

    Private Sub navDetalhar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navDetalhar.LinkClicked
        If Not linha_valida(GridView1) Then
            Call mensagem("Atenção!", "Seleciono uma linha com a loja e o tamanho desejado.")
            Exit Sub
        End If
        ' The lookup tables give each code's display name; the codes and names are stored in the
        ' public fields before the dialog opens.
        With tbEstoqueNumeracao.Rows(wn_linhadev(Me.GridView1))
            wn_codloja = .Item("cod_loja")
            wn_codtamanho = .Item("cod_tamanho")
            wc_loja = find_dataset(dsTabelas.Tables("loja"), "codigo", "fantasia", wn_codloja)
            wc_tamanho = find_dataset(dsTabelas.Tables("tamanho"), "codigo", "descricao", wn_codtamanho)
        End With
        frmCR_EstoqueNumeracaoDetalhar.ShowDialog()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form; the load failure path does the same.
        Call Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Layouts are stored under the form's Name, the same key the Load handler reads.
        Call salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Deletes the layout stored under this form's Name, so later loads have no saved layout to
        ' restore.
        Call excluir_layout_grid(Me.Name, True)
    End Sub
End Class
