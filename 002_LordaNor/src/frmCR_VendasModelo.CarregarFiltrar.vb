' Reports sales grouped by model over a date range, either for one brand or for all brands. On
' load the form restores its grid layouts, sets default filters and fetches six lookup tables; if
' any of them fails to load, the form disposes itself. The period is edited through a date dialog
' that exchanges values with this form through the shared stPegaData structure. The query button
' describes a SELECT as six DataTables and sends it to the service. It then adds a month/year
' column to each row, binds the result and fills three average labels from GridView1's column
' summaries.
Imports DevExpress.XtraEditors

Partial Public Class frmCR_VendasModelo
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Ors CP_NOCLOSE_BUTTON into the class style the base returns, keeping every other style bit
    ''' it already has.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmCR_VendasModelo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Each grid stores its layout under its own key: GridView1 uses the bare form name and the
        ' others use suffixes _2 to _6. Keys that collide would overwrite one another's layouts.
        Rotinas.carregar_layout_grid(GridView1, Name)
        Rotinas.carregar_layout_grid(GridView2, Name & "_2")
        Rotinas.carregar_layout_grid(GridView3, Name & "_3")
        Rotinas.carregar_layout_grid(GridView4, Name & "_4")
        Rotinas.carregar_layout_grid(GridView5, Name & "_5")
        Rotinas.carregar_layout_grid(GridView6, Name & "_6")

        ' The value 1 means a single brand; SimpleButton5_Click reads it to decide whether to
        ' filter by LookUpEdit1.
        RadioGroup1.EditValue = 1
        LookUpEdit1.Enabled = True

        ' The default period runs from the same day last month to today, e.g. 15 March back to 15
        ' February.
        dtInicio.DateTime = Today.AddMonths(-1)
        dtFinal.DateTime = Today

        lblMediaCusto.Text = ""
        lblMediaVenda.Text = ""
        lblMarkupMedio.Text = ""

        ' Starts the results table empty so no rows from an earlier use show before the first
        ' query.
        tbVendas_modelo.Rows.Clear()

        ' If the lookups fail the form is disposed during Load, so it closes instead of showing
        ' with empty lookups.
        If carregar_dataset() = False Then
            Dispose()
        End If

    End Sub

    Private Sub GroupControl7_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl7.CustomButtonClick

        ' The dialog is seeded with the current range. confirma is reset so the range changes only
        ' when the dialog sets it back to True.
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        stPegaData.confirma = False

        ' Disposing the default instance first makes ShowDialog work on a freshly created dialog,
        ' not on state left by an earlier use.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()

        If stPegaData.confirma = True Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final
        End If

    End Sub

    ''' <summary>
    ''' Returns True only when all six lookup tables arrive non-empty and are bound; on any failure
    ''' it reports the error and returns False.
    ''' </summary>
    Function carregar_dataset() As Boolean

        tbMarca.Rows.Clear()
        tbLoja_resumo.Rows.Clear()
        tbCategoria.Rows.Clear()
        tbSubCategoria.Rows.Clear()
        tbGrupo.Rows.Clear()
        tbGenero.Rows.Clear()

        Try
            exibir_aguardando()

            ' Access type "D" calls WebServiceLocal directly; any other value uses the SOAP client
            ' returned by criar_obj_web(0), which replaces the instance created just before it.
            If wc_tipoacesso = "D" Then
                tbMarca = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbLoja_resumo = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
                tbCategoria = WebServiceLocal.dsProduto_categoria(wn_wregcliente)
                tbSubCategoria = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "subcategoria", "descricao")
                tbGrupo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "grupo", "descricao")
                tbGenero = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "genero", "descricao")
            Else
                Dim WebService = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WebService = criar_obj_web(0)

                tbMarca = WebService.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbLoja_resumo = WebService.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
                tbCategoria = WebService.dsProduto_categoria(wn_wregcliente)
                tbSubCategoria = WebService.carrega_cadastro_padrao(wn_wregcliente, "subcategoria", "descricao")
                tbGrupo = WebService.carrega_cadastro_padrao(wn_wregcliente, "grupo", "descricao")
                tbGenero = WebService.carrega_cadastro_padrao(wn_wregcliente, "genero", "descricao")

            End If
            ' The wait indicator is closed before validation so the error message is not hidden
            ' behind it; the Catch closes it too.
            fechar_aguardando()

            ' Uses Or rather than OrElse, so tb_Vazia runs on every table even after one is found
            ' empty.
            If tb_Vazia(tbMarca) Or tb_Vazia(tbLoja_resumo) Or tb_Vazia(tbCategoria) Or tb_Vazia(tbSubCategoria) Or tb_Vazia(tbGrupo) Or tb_Vazia(tbGenero) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            MarcaBindingSource.DataSource = tbMarca
            LojaBindingSource.DataSource = tbLoja_resumo
            CategoriaBindingSource.DataSource = tbCategoria
            SubcategoriaBindingSource.DataSource = tbSubCategoria
            GrupoBindingSource.DataSource = tbGrupo
            GeneroBindingSource.DataSource = tbGenero

            ' tbMarca was checked for rows above, so Rows(0) exists and the first brand is
            ' preselected.
            LookUpEdit1.EditValue = tbMarca.Rows(0).Item("codigo")

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        ' Zero stands for all brands: the brand WHERE entry is added only when wcod_marca is
        ' non-zero.
        Dim wcod_marca As Integer = 0
        If RadioGroup1.EditValue = 1 Then
            wcod_marca = LookUpEdit1.EditValue
        Else
            'Todas as Marcas
        End If

        ' Both bounds are passed with their time part removed.
        Dim wdtinicio As DateTime = data_sem_hora(dtInicio.DateTime)
        Dim wdtfinal As DateTime = data_sem_hora(dtFinal.DateTime)


        '************** INICIO DE MONTAGEM DE CONSULTA

        Dim wtabelas As New DataTable("tabelas")
        Dim wcampos As New DataTable("campos")
        Dim wjoin As New DataTable("join")
        Dim wwhere As New DataTable("where")
        Dim word As New DataTable("order")
        Dim wgroup As New DataTable("group")

        ' Prepares the six descriptor tables; it must run before any of the insert calls that fill
        ' them.
        tabelas_SELECT_criar(wtabelas, wcampos, wjoin, wwhere, word, wgroup)

        tabelas_SELECT_inserirtabela(wtabelas, "venda_item", "venda_item", 0)

        ' Money totals multiply each unit value by qtde before summing. For example, 3 units at
        ' 10,00 net add 30,00 to total_venda.
        tabelas_SELECT_inserircampos(wcampos, "venda_item", "sum(venda_item.qtde) as qtde_venda")
        tabelas_SELECT_inserircampos(wcampos, "venda_item", "sum(venda_item.precoliquido * venda_item.qtde) as total_venda")
        tabelas_SELECT_inserircampos(wcampos, "venda_item", "sum(venda_item.precocusto * venda_item.qtde) as total_custo")
        tabelas_SELECT_inserircampos(wcampos, "venda_item", "sum(venda_item.desconto_v * venda_item.qtde) as total_desconto")

        ' Every non-aggregated column here also appears in the GROUP BY list below. Adding a
        ' column in one place without the other changes or breaks the grouping.
        tabelas_SELECT_inserircampos(wcampos, "venda_item", "modelo.cod_marca")
        tabelas_SELECT_inserircampos(wcampos, "venda_item", "modelo.cod_grupo")
        tabelas_SELECT_inserircampos(wcampos, "venda_item", "modelo.cod_genero")
        tabelas_SELECT_inserircampos(wcampos, "venda_item", "modelo.cod_categoria")
        tabelas_SELECT_inserircampos(wcampos, "venda_item", "modelo.cod_subcategoria")
        tabelas_SELECT_inserircampos(wcampos, "venda_item", "modelo.descricao")
        tabelas_SELECT_inserircampos(wcampos, "venda_item", "modelo.codigo as codigo_modelo")

        tabelas_SELECT_inserircampos(wcampos, "venda_item", "modelo_cor.dtrecebeult")
        tabelas_SELECT_inserircampos(wcampos, "venda_item", "venda_cabec.cod_loja")
        tabelas_SELECT_inserircampos(wcampos, "venda_item", "isnull(fornecedor.fantasia,'') as fornecedor_padrao")

        ' The inner joins run venda_item → venda_cabec → produto → modelo_cor → modelo → marca.
        ' The left join keeps brands that have no default supplier, which the isnull above turns
        ' into an empty fornecedor_padrao.
        tabelas_SELECT_inserirjoin(wjoin, "venda_item", "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo")
        tabelas_SELECT_inserirjoin(wjoin, "venda_item", "inner join produto on venda_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(wjoin, "venda_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(wjoin, "venda_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(wjoin, "venda_item", "inner join marca on modelo.cod_marca=marca.codigo")
        tabelas_SELECT_inserirjoin(wjoin, "venda_item", "left join fornecedor on marca.cod_fornecedorpadrao=fornecedor.codigo")


        ' The two entries form an inclusive range on venda_cabec.dtvenda.
        tabelas_SELECT_inserirwhere(wwhere, "venda_item", "venda_cabec.dtvenda", "Date", 0, wdtinicio, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(wwhere, "venda_item", "venda_cabec.dtvenda", "Date", 0, wdtfinal, "", 0, False, "<=")
        If wcod_marca <> 0 Then
            tabelas_SELECT_inserirwhere(wwhere, "venda_item", "modelo.cod_marca", "Int", wcod_marca, Today, "", 0, False, "=")
        End If

        tabelas_SELECT_inserirgroup(wgroup, "venda_item", "modelo.cod_marca")
        tabelas_SELECT_inserirgroup(wgroup, "venda_item", "modelo.cod_grupo")
        tabelas_SELECT_inserirgroup(wgroup, "venda_item", "modelo.cod_genero")
        tabelas_SELECT_inserirgroup(wgroup, "venda_item", "modelo.cod_categoria")
        tabelas_SELECT_inserirgroup(wgroup, "venda_item", "modelo.cod_subcategoria")
        tabelas_SELECT_inserirgroup(wgroup, "venda_item", "modelo.descricao")
        tabelas_SELECT_inserirgroup(wgroup, "venda_item", "modelo.codigo")
        tabelas_SELECT_inserirgroup(wgroup, "venda_item", "modelo_cor.dtrecebeult")
        tabelas_SELECT_inserirgroup(wgroup, "venda_item", "venda_cabec.cod_loja")
        tabelas_SELECT_inserirgroup(wgroup, "venda_item", "fornecedor.fantasia")

        '************** FIM DE MONTAGEM DE CONSULTA


        tbVendas_modelo.Rows.Clear()

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                ' The six descriptor tables are sent together and a single result table comes
                ' back.
                tbVendas_modelo = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, wtabelas, wcampos, wwhere, wjoin, word, wgroup)
            Else
                Dim WebService = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WebService = criar_obj_web(0)
                tbVendas_modelo = WebService.select_tabelas_padrao_unica(wn_wregcliente, wtabelas, wcampos, wwhere, wjoin, word, wgroup)
            End If
            fechar_aguardando()

            ' An empty result shows a message and leaves the Sub, so the grid keeps the table
            ' cleared before the query.
            If tb_Vazia(tbVendas_modelo) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            ' mesano is computed here on the client. It stays "VAZIO" when dtrecebeult is null or
            ' not a valid date.
            tbVendas_modelo.Columns.Add("mesano", GetType(String))

            Dim wcont As Integer
            For wcont = 0 To tbVendas_modelo.Rows.Count - 1
                With tbVendas_modelo.Rows(wcont)
                    .Item("mesano") = "VAZIO"
                    If IsDBNull(.Item("dtrecebeult")) = False Then
                        If IsDate(.Item("dtrecebeult")) Then
                            .Item("mesano") = retorna_mes_ano(.Item("dtrecebeult"), True, True)
                        End If
                    End If

                End With
            Next
            ' Marks the mesano edits as accepted so the rows do not show as modified.
            tbVendas_modelo.AcceptChanges()

            VendasmodeloBindingSource.DataSource = tbVendas_modelo

            carregar_vendas_agrupamentos()

            ' Groups are collapsed so the grid opens at its top grouping level.
            GridView1.CollapseAllGroups()


            ' The averages use GridView1's column summaries of the bound rows. For example,
            ' total_custo 500 and qtde_venda 20 give a mean cost of 25,00; total_venda 800 gives a
            ' mean price of 40,00. Zero divisors show "0,00" instead of dividing.
            If GridView1.Columns("qtde_venda").SummaryItem.SummaryValue = 0 Then
                lblMediaCusto.Text = "0,00"
            Else
                lblMediaCusto.Text = Format(GridView1.Columns("total_custo").SummaryItem.SummaryValue / GridView1.Columns("qtde_venda").SummaryItem.SummaryValue, "n2")
            End If

            If GridView1.Columns("qtde_venda").SummaryItem.SummaryValue = 0 Then
                lblMediaVenda.Text = "0,00"
            Else
                lblMediaVenda.Text = Format(GridView1.Columns("total_venda").SummaryItem.SummaryValue / GridView1.Columns("qtde_venda").SummaryItem.SummaryValue, "n2")
            End If

            ' Markup is total sales over total cost, e.g. 800 / 500 shows 1,60.
            If GridView1.Columns("total_custo").SummaryItem.SummaryValue = 0 Then
                lblMarkupMedio.Text = "0,00"
            Else
                lblMarkupMedio.Text = Format(GridView1.Columns("total_venda").SummaryItem.SummaryValue / GridView1.Columns("total_custo").SummaryItem.SummaryValue, "n2")
            End If

        Catch ex As Exception
            ' Closes the wait indicator on any failure so it does not stay open behind the error
            ' message.
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub

End Class
