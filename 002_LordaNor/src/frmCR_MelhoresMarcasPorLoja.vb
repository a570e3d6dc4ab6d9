''' <summary>
''' Shows, for the brand selected in the frmCR_MelhoresMarcas grid, its sales totals and stock per
''' store over that form's date range. On load, carregar_dataset reads the selected row's brand
''' code, the dates and the group from the parent form, lays out the two result sets tbMarcasLoja
''' and tbEstoqueLoja in the query tables, and fetches a DataSet from the local or remote web
''' service. It then copies each store's stock total into its sales row and binds both grids. The
''' parent form must stay open with a row selected, since both Load and carregar_dataset read its
''' grid.
''' </summary>
Public Class frmCR_MelhoresMarcasPorLoja
    Private Sub frmCR_MelhoresMarcasPorLoja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If loading fails, the form disposes itself before touching the label, so the error has
        ' already been shown by carregar_dataset.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        Dim ld_ctrl As DataRow
        ' Rereads the same grid row used by carregar_dataset, so the caption matches the brand
        ' whose data was loaded.
        ld_ctrl = frmCR_MelhoresMarcas.tbmelhores_marcas.Rows(wn_linhadev(frmCR_MelhoresMarcas.GridView1))
        LabelControl1.Text = ld_ctrl("marca_descricao")
        ld_ctrl = Nothing

    End Sub

    Function carregar_dataset() As Boolean
        Dim wn_codigo As Integer = 0
        Dim wd_inicio As Date = frmCR_MelhoresMarcas.wd_inicio
        Dim wd_final As Date = frmCR_MelhoresMarcas.wd_final

        Dim ld_ctrl As DataRow
        ld_ctrl = frmCR_MelhoresMarcas.tbmelhores_marcas.Rows(wn_linhadev(frmCR_MelhoresMarcas.GridView1))

        wn_codigo = ld_ctrl("marca_codigo")
        ld_ctrl = Nothing

        Dim wn_grupo As Integer = frmCR_MelhoresMarcas.wn_grupo
        Dim ln_x As Integer
        Dim lb_situacao As Boolean = False


        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim tbjoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")

        tabelas_SELECT_criar(tbtabelas, tbcampos, tbjoin, tbwhere, tborder, tbgroup)

        '----------------------------------- Montagem da Consulta -----------------------------------------------
        tabelas_SELECT_inserirtabela(tbtabelas, "venda_item", "tbMarcasLoja", 0)
        tabelas_SELECT_inserircampos(tbcampos, "tbMarcasLoja", "sum(venda_item.qtde) as total_qtde")
        tabelas_SELECT_inserircampos(tbcampos, "tbMarcasLoja", "sum(venda_item.precoliquido * venda_item.qtde) as total_venda")
        tabelas_SELECT_inserircampos(tbcampos, "tbMarcasLoja", "sum(venda_item.precocusto * venda_item.qtde) as total_custo")
        tabelas_SELECT_inserircampos(tbcampos, "tbMarcasLoja", "sum(venda_item.desconto_v * venda_item.qtde) as total_desconto")
        ' Placeholder column set to zero in the query and filled per store later in the loop over
        ' tbMarcasLoja.
        tabelas_SELECT_inserircampos(tbcampos, "tbMarcasLoja", "CAST(0 AS int) AS unb_estoque")

        tabelas_SELECT_inserircampos(tbcampos, "tbMarcasLoja", "venda_cabec.cod_loja as loja_codigo")

        tabelas_SELECT_inserirjoin(tbjoin, "tbMarcasLoja", "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "tbMarcasLoja", "inner join produto on venda_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "tbMarcasLoja", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "tbMarcasLoja", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        ' Both date limits are inclusive, so sales on the start and end dates are counted.
        tabelas_SELECT_inserirwhere(tbwhere, "tbMarcasLoja", "venda_cabec.dtvenda", "Date", 0, wd_inicio, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(tbwhere, "tbMarcasLoja", "venda_cabec.dtvenda", "Date", 0, wd_final, "", 0, False, "<=")
        ' Filters sales by the brand code read from the selected row; the code goes in the integer
        ' argument.
        tabelas_SELECT_inserirwhere(tbwhere, "tbMarcasLoja", "modelo.cod_marca", "Int", wn_codigo, Today, "", 0, False, "=")

        tabelas_SELECT_inserirgroup(tbgroup, "tbMarcasLoja", "venda_cabec.cod_loja")

        '------------------------------------------ Estoque -----------------------------------------
        tabelas_SELECT_inserirtabela(tbtabelas, "estoque", "tbEstoqueLoja", 0)
        tabelas_SELECT_inserircampos(tbcampos, "tbEstoqueLoja", "sum(estoque.qtde) as estoque_total")
        tabelas_SELECT_inserircampos(tbcampos, "tbEstoqueLoja", "estoque.cod_loja as loja_codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "tbEstoqueLoja", "inner join modelo on estoque.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirwhere(tbwhere, "tbEstoqueLoja", "modelo.cod_marca", "Int", wn_codigo, Today, "", 0, False, "=")
        tabelas_SELECT_inserirgroup(tbgroup, "tbEstoqueLoja", "estoque.cod_loja")

        Dim ds_tabela As New DataSet
        Try
            exibir_aguardando()

            ' Access type "D" calls WebServiceLocal directly; any other value goes through the
            ' SOAP client from criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                ds_tabela = WebServiceLocal.dsCR_melhores_marcas_detalheloja(wn_wregcliente, wd_inicio, wd_final, wn_codigo, wn_grupo, frmCR_MelhoresMarcas.tbListaCategoria)
                ' A DataSet with no tables is treated as a failed query and reported after the
                ' wait dialog closes.
                If ds_tabela.Tables.Count = 0 Then lb_situacao = True
            Else
                Dim cria_obj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                cria_obj = criar_obj_web(0)
                ds_tabela = cria_obj.dsCR_melhores_marcas_detalheloja(wn_wregcliente, wd_inicio, wd_final, wn_codigo, wn_grupo, frmCR_MelhoresMarcas.tbListaCategoria)
                If ds_tabela.Tables.Count = 0 Then lb_situacao = True
            End If

            If lb_situacao = False Then
                'Pega valor de estoque
                For ln_x = 0 To CInt(ds_tabela.Tables("tbMarcasLoja").Rows.Count - 1)
                    Dim dr As DataRow = ds_tabela.Tables("tbMarcasLoja").Rows(ln_x)
                    dr("unb_estoque") = find_dataset_int(ds_tabela.Tables("tbEstoqueLoja"), "loja_codigo", "estoque_total", CInt(dr("loja_codigo")))
                    dr = Nothing
                Next
            End If

            ' The wait dialog closes before any error message so the message is not hidden behind
            ' it.
            fechar_aguardando()

            If lb_situacao Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            ' Only the sales table is bound to the grid; the per-store summary is taken from the
            ' parent form's tbLoja_resumo.
            MelhoresmarcaslojaBindingSource.DataSource = ds_tabela.Tables("tbMarcasLoja")
            LojaresumoBindingSource.DataSource = frmCR_MelhoresMarcas.tbLoja_resumo

            Return True
        Catch ex As Exception
            ' Closes the wait dialog on any exception too, then shows the message and returns
            ' False so Load disposes the form.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navImprimir_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints the grid with the brand name from the label in the title.
        Call ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Marca por Loja - " & LabelControl1.Text, True)
    End Sub
    Private Sub navSair_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
