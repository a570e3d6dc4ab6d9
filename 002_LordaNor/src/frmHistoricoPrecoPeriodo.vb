' Shows a price-change history for a chosen date range in a DevExpress grid. On load it restores
' the saved grid layout, fills the date pickers, and fetches the brand, group, gender and category
' lookup tables into dsTabelas. The search button builds a query over evolucaopreco and binds the
' result, held in tbHistorico, to the grid. The detail link reads the selected row from
' tbHistorico and matches its codes against dsTabelas, so both fields must be loaded before it is
' used. Every remote call goes to the local service when wc_tipoacesso is "D" and to the SOAP
' client otherwise.
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns

Public Class frmHistoricoPrecoPeriodo

    ''' <summary>
    ''' Holds the lookup tables from carregar_dataset; the combo binding sources and
    ''' navDetalhar_LinkClicked both read from it.
    ''' </summary>
    Private dsTabelas As New DataSet
    ''' <summary>
    ''' Holds the last search result; row indexes from the grid are resolved against this table.
    ''' </summary>
    Private tbHistorico As New DataTable

    Private Sub frmHistoricoPrecoPeriodo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The layout is keyed by the form name, the same key that cmdSalvarLayout and
        ' cmdExcluirLayout use.
        carregar_layout_grid(GridView1, Me.Name)

        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)

        ' Without the lookup tables the form cannot translate codes, so a failed load closes it at
        ' once.
        If carregar_dataset() = False Then Me.Dispose()
    End Sub

    Private Sub GroupControl4_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl4.CustomButtonClick

        ' stPegaData carries the range to and from the date dialog; confirma starts False so a
        ' cancelled dialog leaves both pickers unchanged.
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        stPegaData.confirma = False
        ' Disposing the default instance first means ShowDialog opens a fresh form rather than one
        ' left over from a previous opening.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        If stPegaData.confirma = True Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final
        End If
    End Sub

    Public Function carregar_dataset() As Boolean
        'Carrega Tabelas auxiliares via web service
        Dim tbSel As New dsApoio.TabelasSelectDataTable

        'Tabela nome alias sql criterio
        Call inserir_pedido_select(tbSel, "marca", "marca", "*", "", 0, "", 0, "codigo", "", "")
        Call inserir_pedido_select(tbSel, "grupo", "grupo", "*", "", 0, "", 0, "codigo", "", "")
        Call inserir_pedido_select(tbSel, "genero", "genero", "*", "", 0, "", 0, "codigo", "", "")
        Call inserir_pedido_select(tbSel, "categoria", "categoria", "*", "", 0, "", 0, "codigo", "", "")

        'Limpa tabelas
        dsTabelas.Tables.Clear()
        ' Clears the previous results so no old history rows remain while the tables reload.
        DsProduto.historicoprecoperiodo.Rows.Clear()

        Try
            'carregar tabelas de combo
            exibir_aguardando()
            ' "D" selects the local service object; any other value goes through the SOAP client
            ' built by criar_obj_web.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, tbSel)
            Else
                Dim web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web = criar_obj_web(0)
                dsTabelas = web.carrega_lista_tabelas(wn_wregcliente, tbSel)
            End If
            fechar_aguardando()

            'Se não carregou as tabelas necessárias.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            'declarar tabelas do combo.
            MarcaBindingSource.DataSource = dsTabelas.Tables("marca")
            GrupoBindingSource.DataSource = dsTabelas.Tables("grupo")
            GeneroBindingSource.DataSource = dsTabelas.Tables("genero")
            CategoriaBindingSource.DataSource = dsTabelas.Tables("categoria")

            Return True
        Catch ex As Exception
            ' Closes the waiting indicator here too, because the exception may arrive while it is
            ' still shown.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        Dim wd_dataini As Date = dtInicio.DateTime
        Dim wd_datafim As Date = dtFinal.DateTime

        'Montar Select.
        Dim tb_t As New System.Data.DataTable("tabelas") 'tabelas
        Dim tb_c As New System.Data.DataTable("campos") 'campos
        Dim tb_j As New System.Data.DataTable("join") 'joins
        Dim tb_w As New System.Data.DataTable("where") 'wheres
        Dim tb_o As New System.Data.DataTable("order") 'order
        Dim tb_g As New System.Data.DataTable("group") 'group

        ' Prepares the six descriptor tables that the select calls below fill and the service
        ' turns into one query.
        Call tabelas_SELECT_criar(tb_t, tb_c, tb_j, tb_w, tb_o, tb_g)

        'Tabelas principais.
        Call tabelas_SELECT_inserirtabela(tb_t, "evolucaopreco", "evolucaopreco", 0)

        'Campos do Select.
        Call tabelas_SELECT_inserircampos(tb_c, "evolucaopreco", "usuario.descricao as descricao_usuario")
        Call tabelas_SELECT_inserircampos(tb_c, "evolucaopreco", "evolucaoprecotipo.descricao as descricao_tipo")
        Call tabelas_SELECT_inserircampos(tb_c, "evolucaopreco", "evolucaopreco.dataaltera")
        Call tabelas_SELECT_inserircampos(tb_c, "evolucaopreco", "evolucaopreco.precocusto")
        Call tabelas_SELECT_inserircampos(tb_c, "evolucaopreco", "evolucaopreco.precovenda")
        Call tabelas_SELECT_inserircampos(tb_c, "evolucaopreco", "modelo.codigo as codigo_modelo")
        Call tabelas_SELECT_inserircampos(tb_c, "evolucaopreco", "modelo.descricao as descricao_modelo")
        Call tabelas_SELECT_inserircampos(tb_c, "evolucaopreco", "modelo.cod_marca")
        Call tabelas_SELECT_inserircampos(tb_c, "evolucaopreco", "modelo.cod_grupo")
        Call tabelas_SELECT_inserircampos(tb_c, "evolucaopreco", "modelo.cod_genero")
        Call tabelas_SELECT_inserircampos(tb_c, "evolucaopreco", "modelo.cod_categoria")
        Call tabelas_SELECT_inserircampos(tb_c, "evolucaopreco", "modelo_cor.cor_aux")

        ' All four joins are inner joins, so a change row whose colour, model, user or change type
        ' has no matching record is left out.
        Call tabelas_SELECT_inserirjoin(tb_j, "evolucaopreco", "inner join modelo_cor on evolucaopreco.cod_modelocor=modelo_cor.codigo")
        Call tabelas_SELECT_inserirjoin(tb_j, "evolucaopreco", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        Call tabelas_SELECT_inserirjoin(tb_j, "evolucaopreco", "inner join usuario on evolucaopreco.cod_usuario=usuario.codigo")
        Call tabelas_SELECT_inserirjoin(tb_j, "evolucaopreco", "inner join evolucaoprecotipo on evolucaopreco.cod_tipo=evolucaoprecotipo.codigo")

        ' Both bounds are inclusive: a start of the 1st and an end of the 30th keep rows whose
        ' dataaltera lies from the 1st through the 30th.
        Call tabelas_SELECT_inserirwhere(tb_w, "evolucaopreco", "evolucaopreco.dataaltera", "Date", 0, wd_dataini, "", 0, False, ">=")
        Call tabelas_SELECT_inserirwhere(tb_w, "evolucaopreco", "evolucaopreco.dataaltera", "Date", 0, wd_datafim, "", 0, False, "<=")

        'inserir order
        Call tabelas_SELECT_inserirorder(tb_o, "evolucaopreco", "evolucaopreco.dataaltera")
        Call tabelas_SELECT_inserirorder(tb_o, "evolucaopreco", "modelo.descricao")
        Call tabelas_SELECT_inserirorder(tb_o, "evolucaopreco", "evolucaopreco.codigo") 'precisa pois os valores existem dentro da mesma hora.

        tbHistorico.Rows.Clear()

        'obter dados.
        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbHistorico = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tb_t, tb_c, tb_w, tb_j, tb_o, tb_g)
            Else
                Dim web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web = criar_obj_web(0)
                tbHistorico = web.select_tabelas_padrao_unica(wn_wregcliente, tb_t, tb_c, tb_w, tb_j, tb_o, tb_g)
            End If

            fechar_aguardando()
            ' An empty result shows a message and leaves the binding source as it was.
            If tb_Vazia(tbHistorico) Then
                erro_comum("Não foi possível processar consulta.")
            Else
                HistoricoprecoperiodoBindingSource.DataSource = tbHistorico
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub

    Private Sub navDetalhar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDetalhar.LinkClicked

        If linha_valida(GridView1) = False Then Exit Sub
        Dim rwAtu As DataRow
        ' wn_linhadev gives the data-source index of the focused grid row, which works only while
        ' tbHistorico is the table bound to the grid.
        rwAtu = tbHistorico.Rows(wn_linhadev(GridView1))

        stModelo.cod_modelo = CInt(rwAtu("codigo_modelo"))
        stModelo.descr_modelo = CStr(rwAtu("descricao_modelo"))
        ' Brand and gender codes from the row are looked up in the tables loaded by
        ' carregar_dataset to get their descriptions.
        stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", CInt(rwAtu("cod_marca")))
        stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", CInt(rwAtu("cod_genero")))
        rwAtu = Nothing

        ' frmHistoricoPrecoModeloCor receives the model through the stModelo values set above.
        frmHistoricoPrecoModeloCor.ShowDialog()

    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The print title shows the range in short date format ("d").
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Histórico de Alteração de Preço por Período - " &
                            Format(dtInicio.DateTime, "d") & " até " & Format(dtFinal.DateTime, "d"), True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing, rather than hiding, releases the form and its data.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

End Class
