''' <summary>
''' Lists fulfillment stock for marketplace models, optionally filtered by a channel account and a
''' brand, and opens follow-up dialogs for the selected row. On load it fetches the brand, gender
''' and category lookup tables and the list of fulfillment accounts, either through local functions
''' or through the web service depending on wc_tipoacesso. The filter button then fetches stock rows
''' into tbEstoqueFull, which feeds the grid. Row actions copy the selected row's model code and
''' description into the shared structures stModelo or stMarketPlace before showing the next dialog,
''' so that dialog can read them.
''' </summary>
Public Class frmMP_EstoqueFulfillment

    ''' <summary>
    ''' Holds the lookup tables by name ("marca", "genero", "categoria"); the load replaces the
    ''' whole DataSet.
    ''' </summary>
    Dim dsTabelas As New DataSet
    Public tbEstoqueFull As New DataTable
    Public tbContasFull As New DataTable


    Private Sub frmMP_EstoqueFulfillment_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call carregar_layout_grid(GridView1, MyBase.Name)
        ' If loading fails the form disposes itself and returns before any control is set up.
        If carregar_dataset() = False Then
            Me.Dispose()
            Return
        End If

        ' An option value of 1 enables filtering by the matching combo; any other value disables
        ' the combo. Filtering by account starts on and filtering by brand starts off.
        optConta.EditValue = 1
        cmbContaCanal.Enabled = True

        optMarca.EditValue = 2
        cmbMarca.Enabled = False

        ' Row 0 exists here because carregar_dataset returns False when tbContasFull has no rows.
        ' The brand table gets no such check there, so it is tested below.
        cmbContaCanal.EditValue = tbContasFull.Rows(0).Item("codigo")
        If dsTabelas.Tables("marca").Rows.Count > 0 Then
            cmbMarca.EditValue = dsTabelas.Tables("marca").Rows(0).Item("codigo")
        End If

    End Sub

    ''' <summary>
    ''' Returns True only when the lookup tables and at least one fulfillment account were loaded
    ''' and bound; every failure path shows a message and returns False.
    ''' </summary>
    Function carregar_dataset() As Boolean

        Dim tbApoio As New dsApoio.TabelasSelectDataTable

        ' Queues one lookup request per table: brand is ordered by description, gender and
        ' category by code.
        Call inserir_pedido_select(tbApoio, "marca", "marca", "*", "", 0, "", 0, "descricao", "", "")
        Call inserir_pedido_select(tbApoio, "genero", "genero", "*", "", 0, "", 0, "codigo", "", "")
        Call inserir_pedido_select(tbApoio, "categoria", "categoria", "*", "", 0, "", 0, "codigo", "", "")

        Dim tbTabelasSelect As New DataTable("tabelas")
        Dim tbCamposSelect As New DataTable("campos")
        Dim tbJoinSelect As New DataTable("join")
        Dim tbWhereSelect As New DataTable("where")
        Dim tbOrderSelect As New DataTable("order")
        Dim tbGroupSelect As New DataTable("group")

        ' Builds the descriptor tables for a single SELECT: codigo plus channel and account
        ' descriptions from mp_contafull, joined through mp_contacanal to mp_canal, ordered by
        ' channel and then by account.
        Call tabelas_SELECT_criar(tbTabelasSelect, tbCamposSelect, tbJoinSelect, tbWhereSelect, tbOrderSelect, tbGroupSelect)

        Call tabelas_SELECT_inserirtabela(tbTabelasSelect, "mp_contafull", "mp_contafull", 0)

        Call tabelas_SELECT_inserircampos(tbCamposSelect, "mp_contafull", "mp_contafull.codigo")
        Call tabelas_SELECT_inserircampos(tbCamposSelect, "mp_contafull", "mp_canal.descricao as descricao_canal")
        Call tabelas_SELECT_inserircampos(tbCamposSelect, "mp_contafull", "mp_contacanal.descricao as descricao_conta")

        Call tabelas_SELECT_inserirjoin(tbJoinSelect, "mp_contafull", "inner join mp_contacanal on mp_contafull.cod_contacanal=mp_contacanal.codigo")
        Call tabelas_SELECT_inserirjoin(tbJoinSelect, "mp_contafull", "inner join mp_canal on mp_contacanal.cod_canal=mp_canal.codigo")

        Call tabelas_SELECT_inserirorder(tbOrderSelect, "mp_contafull", "mp_canal.descricao")
        Call tabelas_SELECT_inserirorder(tbOrderSelect, "mp_contafull", "mp_contacanal.descricao")

        dsTabelas.Tables.Clear()
        tbContasFull.Rows.Clear()

        Try

            ' The waiting indicator is closed after the fetch and also in the Catch, so an
            ' exception does not leave it open.
            Call exibir_aguardando()

            If wc_tipoacesso = "D" Then
                dsTabelas = carrega_lista_tabelas(wn_wregcliente, tbApoio)
                tbContasFull = select_tabelas_padrao_unica(wn_wregcliente, tbTabelasSelect, tbCamposSelect, tbWhereSelect, tbJoinSelect, tbOrderSelect, tbGroupSelect)
            Else
                Dim conWS As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                conWS = criar_obj_web(0)
                dsTabelas = conWS.carrega_lista_tabelas(wn_wregcliente, tbApoio)
                tbContasFull = conWS.select_tabelas_padrao_unica(wn_wregcliente, tbTabelasSelect, tbCamposSelect, tbWhereSelect, tbJoinSelect, tbOrderSelect, tbGroupSelect)
            End If
            Call fechar_aguardando()


            ' These three checks report different faults: no tables came back, the account result
            ' fails tb_Vazia, or the query returned no enabled account.
            If dsTabelas.Tables.Count = 0 Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            If tb_Vazia(tbContasFull) = True Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            If tbContasFull.Rows.Count = 0 Then
                Call erro_comum("Não existe conta fulfillment habilitada para estoque.")
                Return False
            End If


            ' The binding sources are only pointed at the new tables once every check has passed.
            MarcaBindingSource.DataSource = dsTabelas.Tables("marca")
            GeneroBindingSource.DataSource = dsTabelas.Tables("genero")
            CategoriaBindingSource.DataSource = dsTabelas.Tables("categoria")
            MpcontafullBindingSource.DataSource = tbContasFull

            Return True

        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' A value of 0 is passed for any filter that is switched off. For example, account option 1
    ''' with account 7 and brand option 2 sends (wn_wregcliente, 7, 0).
    ''' </summary>
    Private Sub cmdFiltrar_Click(sender As Object, e As EventArgs) Handles cmdFiltrar.Click

        Dim wn_contacanal As Integer = 0
        Dim wn_codmarca As Integer = 0

        If optConta.EditValue = 1 Then wn_contacanal = cmbContaCanal.EditValue
        If optMarca.EditValue = 1 Then wn_codmarca = cmbMarca.EditValue


        ' The old rows are cleared, and then tbEstoqueFull is replaced by the returned table.
        tbEstoqueFull.Rows.Clear()

        Try
            Call exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbEstoqueFull = frmMP_ConsultarEstoqueFull(wn_wregcliente, wn_contacanal, wn_codmarca)
            Else
                Dim conWS As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The web client here is created with argument 5, while the load uses 0.
                conWS = criar_obj_web(5)
                tbEstoqueFull = conWS.frmMP_ConsultarEstoqueFull(wn_wregcliente, wn_contacanal, wn_codmarca)
            End If
            Call fechar_aguardando()

            If tb_Vazia(tbEstoqueFull) = True Then
                Call erro_comum("Não foi possível processar consulta.")
                Return
            End If

            ' The grid's binding source is rebound to the new table only after the result passes
            ' tb_Vazia.
            ModelocompletoBindingSource.DataSource = tbEstoqueFull

        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Keeps the account combo editable only while filtering by account is selected.
    ''' </summary>
    Private Sub optConta_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optConta.SelectedIndexChanged

        If optConta.EditValue = 1 Then
            cmbContaCanal.Enabled = True
        Else
            cmbContaCanal.Enabled = False
        End If

    End Sub

    Private Sub optMarca_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optMarca.SelectedIndexChanged


        If optMarca.EditValue = 1 Then
            cmbMarca.Enabled = True
        Else
            cmbMarca.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Each row action first checks linha_valida, then uses wn_linhadev's result as the row index
    ''' into tbEstoqueFull.
    ''' </summary>
    Private Sub cmdEstoque_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEstoque.ItemClick

        If linha_valida(GridView1) = False Then Return

        Dim tbEstoque As DataRow = tbEstoqueFull.Rows(wn_linhadev(GridView1))

        stModelo.cod_modelo = tbEstoque("codigo_modelo")
        stModelo.descr_modelo = tbEstoque("descricao")
        ' Resolves the brand and gender descriptions from the lookup tables by their codes.
        stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", tbEstoque("cod_marca"))
        stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", tbEstoque("cod_genero"))

        tbEstoque = Nothing

        ' Disposing the default instance makes the next access create a new form, so the dialog
        ' opens fresh and reads the current stModelo.
        frmEstoqueFull.Dispose()
        frmEstoqueFull.ShowDialog()

    End Sub

    Private Sub cmdPrecos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdPrecos.ItemClick

        If linha_valida(GridView1) = False Then Return

        ' The price dialog gets the model code through stMarketPlace.codmodelo, while the
        ' description still goes through stModelo.
        stMarketPlace.codmodelo = tbEstoqueFull.Rows(wn_linhadev(GridView1))("codigo_modelo")
        stModelo.descr_modelo = tbEstoqueFull.Rows(wn_linhadev(GridView1))("descricao")

        frmMP_VerPrecos.ShowDialog()

    End Sub

    Private Sub cmdImprimirGrid_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimirGrid.ItemClick
        Call botao_imprimir(GridControl1, GridView1, "Produtos Marketplace - Estoque Fulfillment", True)
    End Sub

    ''' <summary>
    ''' Sets only the model code and description in stModelo before opening the stock entry dialog.
    ''' </summary>
    Private Sub cmdLancaEstoque_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdLancaEstoque.ItemClick

        If linha_valida(GridView1) = False Then Return

        Dim tbEstoque As DataRow = tbEstoqueFull.Rows(wn_linhadev(GridView1))

        stModelo.cod_modelo = tbEstoque("codigo_modelo")
        stModelo.descr_modelo = tbEstoque("descricao")

        tbEstoque = Nothing

        frmMP_LancarEstoqueFull.ShowDialog()

    End Sub

    ''' <summary>
    ''' Passes the same two stModelo values to the product statement dialog.
    ''' </summary>
    Private Sub cmdExtrato_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExtrato.ItemClick
        If linha_valida(GridView1) = False Then Return

        Dim tbEstoque As DataRow = tbEstoqueFull.Rows(wn_linhadev(GridView1))

        stModelo.cod_modelo = tbEstoque("codigo_modelo")
        stModelo.descr_modelo = tbEstoque("descricao")

        tbEstoque = Nothing

        frmExtratoProdutoFull.ShowDialog()
    End Sub

    ''' <summary>
    ''' The layout is saved under the form name, the same key that carregar_layout_grid reads on
    ''' load.
    ''' </summary>
    Private Sub cmdSalvarLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvarLayout1.ItemClick
        Call salvar_layout_grid(GridView1, MyBase.Name, True)
    End Sub

    Private Sub cmdExcluirLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirLayout1.ItemClick
        Call excluir_layout_grid(MyBase.Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Disposing closes the form.
        Me.Dispose()
    End Sub
End Class
