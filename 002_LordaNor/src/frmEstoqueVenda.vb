' Shows one model's stock and sales as a grid with one row per color and store, and a stock/sales
' column pair per size. Load calls criar_estoque, which fetches a DataSet from the local service
' or a SOAP client, rebuilds the grade_loja_cor table, adds the grid columns and their summaries,
' fills the quantities and binds the table to the grid. calcular_total then writes the per-row
' totals. The period button queries sales again for the chosen dates, replaces only the sales
' cells and recalculates. Every routine reads the shared ds, so criar_estoque must succeed before
' any of them run.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Public Class frmEstoqueVenda
    ''' <summary>
    ''' Holds every table returned by the server: the grid's table grade_loja_cor, its source
    ''' tables, and lista_produtos, which retorna_codigo_produto reads.
    ''' </summary>
    Dim ds As New DataSet

    Public wc_coluna_down, wc_coluna_up, wc_cor_down, wc_cor_up As String
    Public wn_linha_down, wn_linha_up As Integer
    Public wn_qtdorigem, wn_qtddestino As Integer
    Public wc_lojaorigem, wc_lojadestino As String

    Dim wl_trocamouse As Boolean
    Dim wn_linhafoco As Integer
    Dim wl_primeira As Boolean
    ''' <summary>
    ''' Output of criar_tabela_final. Its schema and rows are rebuilt on each call.
    ''' </summary>
    Dim tbFinal As New DataTable
    ''' <summary>
    ''' Model-color rows for stModelo. Load reads its row count to choose between expanding and
    ''' collapsing the groups, and marcar_cor_como_comprada sets their "ok" flags.
    ''' </summary>
    Dim tbModelo_cor_aux As New DataTable

    ''' <summary>
    ''' wl_primeira is True only while this handler runs. If criar_estoque fails, the form is
    ''' disposed and no totals or group state are applied.
    ''' </summary>
    Private Sub frmCompraGradeLivre_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        wl_primeira = True
        wl_trocamouse = False

        ' The saved layout is keyed by the form name, the same key cmdSalvarLayout and
        ' cmdExcluirLayout use.
        Call carregar_layout_grid(Me.GridView1, Me.Name)
        LabelControl8.Text = stModelo.descr_modelo

        dtInicio.DateTime = stModelo.inicio_consulta
        dtFinal.DateTime = stModelo.final_consulta

        exibir_aguardando()
        If criar_estoque() = False Then
            Me.Dispose()
        Else
            calcular_total()
            ' With exactly one model-color row, all groups open expanded. With zero or several,
            ' they start collapsed.
            If tbModelo_cor_aux.Rows.Count = 1 Then
                GridView1.ExpandAllGroups()
            Else
                GridView1.CollapseAllGroups()
            End If
        End If
        wl_primeira = False
    End Sub

    Function criar_estoque() As Boolean
        ' wgrid is the grid's main view as a ColumnView. All columns created below are added to
        ' it.
        Dim wgrid As ColumnView = GridControl1.MainView
        tbModelo_cor_aux.Rows.Clear()

        ds.Tables.Clear()

        Dim wn_dtinicio As Date
        Dim wn_dtfinal As Date

        wn_dtinicio = dtInicio.DateTime
        wn_dtfinal = dtFinal.DateTime
        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                ' Both branches make the same two calls. "D" selects the WebServiceLocal module,
                ' and any other access type uses a SOAP client built by criar_obj_web(0).
                ds = WebServiceLocal.frmCompraGradeLivre_Estoque(wn_wregcliente, stModelo.cod_modelo, wn_dtinicio, wn_dtfinal)
                tbModelo_cor_aux = WebServiceLocal.dsProduto_modelo_cor_aux_codmodelo(wn_wregcliente, stModelo.cod_modelo)
            Else
                Dim wf As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wf = criar_obj_web(0)
                ds = wf.frmCompraGradeLivre_Estoque(wn_wregcliente, stModelo.cod_modelo, wn_dtinicio, wn_dtfinal)
                tbModelo_cor_aux = wf.dsProduto_modelo_cor_aux_codmodelo(wn_wregcliente, stModelo.cod_modelo)
            End If
            ' Without tables there is nothing to build, so the user gets an error and Load
            ' disposes the form.
            If ds.Tables.Count = 0 Then
                fechar_aguardando()
                erro_comum("Não foi possível carregar tabelas do Servidor - DataSet.")
                Return False
            End If

            If tb_Vazia(tbModelo_cor_aux) = True Then
                fechar_aguardando()
                erro_comum("Não foi possível carregar tabelas do Servidor - Tabela.")
                Return False
            End If

            ' The server's grade_loja_cor is reused only as a named container. Its columns and
            ' rows are wiped and its schema is rebuilt here. If this or any later table named here
            ' is missing from ds, Tables(name) returns Nothing, and the resulting exception ends
            ' in the Catch with False.
            ds.Tables("grade_loja_cor").Columns.Clear()
            ds.Tables("grade_loja_cor").Rows.Clear()

            ds.Tables("grade_loja_cor").Columns.Add("cor_aux", Type.GetType("System.String"))
            ds.Tables("grade_loja_cor").Columns.Add("fantasia", Type.GetType("System.String"))
            ds.Tables("grade_loja_cor").Columns.Add("codigo", Type.GetType("System.Int32"))
            ds.Tables("grade_loja_cor").Columns.Add("cod_modelocor", Type.GetType("System.Int32"))
            ds.Tables("grade_loja_cor").Columns.Add("cod_cor", Type.GetType("System.Int32"))

            Dim xl, xi As Integer
            ' Builds the cross product of colors and stores. For example, 3 modelo_cor rows and 4
            ' loja rows give 12 rows, ordered color by color with all stores inside each color.
            For xl = 0 To ds.Tables("modelo_cor").Rows.Count - 1
                For xi = 0 To ds.Tables("loja").Rows.Count - 1
                    ds.Tables("grade_loja_cor").Rows.Add()
                    With ds.Tables("grade_loja_cor").Rows(ds.Tables("grade_loja_cor").Rows.Count - 1)
                        .Item("cor_aux") = ds.Tables("modelo_cor").Rows(xl).Item("cor_aux")
                        .Item("fantasia") = ds.Tables("loja").Rows(xi).Item("fantasia")
                        .Item("cod_modelocor") = ds.Tables("modelo_cor").Rows(xl).Item("cod_modelocor")
                        .Item("cod_cor") = ds.Tables("modelo_cor").Rows(xl).Item("cod_cor")
                        .Item("codigo") = ds.Tables("loja").Rows(xi).Item("codigo")
                    End With
                Next
            Next

            Dim wc_nomecampo_qtde, wc_nomecampo_venda As String
            wc_nomecampo_qtde = ""

            With ds.Tables("tamanhos_disponiveis")
                For xl = 0 To .Rows.Count - 1
                    With .Rows(xl)
                        ' For each size, a stock column "XWXZ" & codigo (caption "E" & descricao)
                        ' is added, followed by a sales column "VENDA" & codigo (caption "V" &
                        ' descricao). Size codigo 7 gives XWXZ7 then VENDA7, so the grid shows
                        ' alternating stock/sales pairs in tamanhos_disponiveis order.
                        ds.Tables("grade_loja_cor").Columns.Add("XWXZ" & .Item("codigo"), Type.GetType("System.Int32"))

                        Dim wc_coluna As DevExpress.XtraGrid.Columns.GridColumn

                        wc_coluna = wgrid.Columns.AddField("XWXZ" & .Item("codigo"))
                        wc_coluna.Caption = "E" & .Item("descricao")
                        wc_coluna.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                        wc_coluna.OptionsColumn.AllowEdit = False
                        wc_coluna.OptionsColumn.AllowFocus = False
                        wc_coluna.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
                        wc_coluna.OptionsColumn.AllowMove = False
                        wc_coluna.OptionsColumn.AllowShowHide = False
                        wc_coluna.DisplayFormat.FormatString = "#"
                        wc_coluna.OptionsFilter.AllowAutoFilter = False
                        wc_coluna.OptionsFilter.AllowFilter = False
                        wc_coluna.MinWidth = 50
                        wc_coluna.MaxWidth = 50
                        wc_coluna.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                        wc_coluna.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                        ' Count - 1 is this new column's own index, so each column is placed after
                        ' every column added before it.
                        wc_coluna.VisibleIndex = wgrid.Columns.Count - 1

                        ' Must run right after AddField, because criar_total_campo attaches the
                        ' group summary to whatever column is currently last.
                        criar_total_campo("XWXZ" & .Item("codigo"))

                        ' The sales column uses the same size codigo as the stock column. Later
                        ' code writes sales cells by building "VENDA" & code, so the two names
                        ' must stay in step.
                        ds.Tables("grade_loja_cor").Columns.Add("VENDA" & .Item("codigo"), Type.GetType("System.Int32"))

                        wc_coluna = wgrid.Columns.AddField("VENDA" & .Item("codigo"))
                        wc_coluna.Caption = "V" & .Item("descricao")
                        wc_coluna.AppearanceCell.BackColor = Color.Ivory
                        wc_coluna.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                        wc_coluna.OptionsColumn.AllowEdit = False
                        wc_coluna.OptionsColumn.AllowFocus = False
                        wc_coluna.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
                        wc_coluna.OptionsColumn.AllowMove = False
                        wc_coluna.OptionsColumn.AllowShowHide = False
                        wc_coluna.DisplayFormat.FormatString = "#"
                        wc_coluna.OptionsFilter.AllowAutoFilter = False
                        wc_coluna.OptionsFilter.AllowFilter = False
                        wc_coluna.MinWidth = 50
                        wc_coluna.MaxWidth = 50
                        wc_coluna.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                        wc_coluna.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                        wc_coluna.VisibleIndex = wgrid.Columns.Count - 1

                        criar_total_campo("VENDA" & .Item("codigo"))

                    End With
                Next
            End With

            With ds.Tables("grade_loja_cor")
                For xl = 0 To .Rows.Count - 1
                    With .Rows(xl)
                        ' For each grid row, this scans every stock row and matches on store and
                        ' model-color. The size codigo of the matching stock row picks the XWXZ
                        ' column. If several rows match the same cell, the last one wins. A size
                        ' with no stock row stays DBNull. If a codigo has no matching column, the
                        ' assignment throws and criar_estoque returns False.
                        For xi = 0 To ds.Tables("estoque_por_modelocor_loja").Rows.Count - 1
                            With ds.Tables("estoque_por_modelocor_loja").Rows(xi)
                                If .Item("cod_loja") = ds.Tables("grade_loja_cor").Rows(xl).Item("codigo") _
                                            And .Item("cod_modelocor") = ds.Tables("grade_loja_cor").Rows(xl).Item("cod_modelocor") Then
                                    ds.Tables("grade_loja_cor").Rows(xl).Item("XWXZ" & .Item("codigo")) = .Item("qtde")
                                End If
                            End With
                        Next
                    End With
                Next
            End With

            With ds.Tables("grade_loja_cor")
                For xl = 0 To .Rows.Count - 1
                    With .Rows(xl)
                        ' Same matching as the stock pass, but it fills the VENDA columns from
                        ' vendas_por_modelocor_loja. The period handler repeats this logic with
                        ' freshly queried sales.
                        For xi = 0 To ds.Tables("vendas_por_modelocor_loja").Rows.Count - 1
                            With ds.Tables("vendas_por_modelocor_loja").Rows(xi)
                                If .Item("cod_loja") = ds.Tables("grade_loja_cor").Rows(xl).Item("codigo") _
                                            And .Item("cod_modelocor") = ds.Tables("grade_loja_cor").Rows(xl).Item("cod_modelocor") Then
                                    ds.Tables("grade_loja_cor").Rows(xl).Item("VENDA" & .Item("codigo")) = .Item("qtde")
                                End If
                            End With
                        Next
                    End With
                Next
            End With

            ' TOTAL and TOTALV are added after every size column, so they sit at the right edge.
            ' Their values come from calcular_total, not from the server.
            ds.Tables("grade_loja_cor").Columns.Add("TOTAL", Type.GetType("System.Int32"))

            Dim wc_coluna_total As GridColumn
            wc_coluna_total = wgrid.Columns.AddField("TOTAL")
            wc_coluna_total.Caption = "Estoque"
            wc_coluna_total.AppearanceCell.Font = New Font("Tahoma", 9, FontStyle.Bold)
            wc_coluna_total.OptionsColumn.AllowEdit = False
            wc_coluna_total.OptionsColumn.AllowFocus = False
            wc_coluna_total.OptionsFilter.AllowAutoFilter = False
            wc_coluna_total.OptionsFilter.AllowFilter = False
            wc_coluna_total.MinWidth = 80
            wc_coluna_total.MaxWidth = 80
            wc_coluna_total.DisplayFormat.FormatString = "#"
            wc_coluna_total.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            wc_coluna_total.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            wc_coluna_total.VisibleIndex = wgrid.Columns.Count - 1

            ' The column's own summary gives a grand total in the view footer. The
            ' GridGroupSummaryItem below adds a per-group sum under the same column.
            wc_coluna_total.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            Me.GridView1.Columns.Add(wc_coluna_total)

            Dim ColumnSummaryItemTotal As New DevExpress.XtraGrid.GridGroupSummaryItem()
            With ColumnSummaryItemTotal
                .FieldName = "TOTAL"
                .SummaryType = DevExpress.Data.SummaryItemType.Sum
                .DisplayFormat = "{0:n0}"
                ' At this point the last column in wgrid is TOTAL, so the group sum appears in its
                ' footer.
                .ShowInGroupColumnFooter = wgrid.Columns(wgrid.Columns.Count - 1)
            End With
            GridView1.GroupSummary.Add(ColumnSummaryItemTotal)

            ds.Tables("grade_loja_cor").Columns.Add("TOTALV", Type.GetType("System.Int32"))

            Dim wc_coluna_totalv As GridColumn
            wc_coluna_totalv = wgrid.Columns.AddField("TOTALV")
            wc_coluna_totalv.Caption = "Venda"
            wc_coluna_totalv.AppearanceCell.Font = New Font("Tahoma", 9, FontStyle.Bold)
            wc_coluna_totalv.AppearanceCell.BackColor = Color.Ivory
            wc_coluna_totalv.OptionsColumn.AllowEdit = False
            wc_coluna_totalv.OptionsColumn.AllowFocus = False
            wc_coluna_totalv.OptionsFilter.AllowAutoFilter = False
            wc_coluna_totalv.OptionsFilter.AllowFilter = False
            wc_coluna_totalv.MinWidth = 80
            wc_coluna_totalv.MaxWidth = 80
            wc_coluna_totalv.DisplayFormat.FormatString = "#"
            wc_coluna_totalv.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            wc_coluna_totalv.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            wc_coluna_totalv.VisibleIndex = wgrid.Columns.Count - 1

            wc_coluna_totalv.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            Me.GridView1.Columns.Add(wc_coluna_totalv)

            Dim ColumnSummaryItemTotalv As New DevExpress.XtraGrid.GridGroupSummaryItem()
            With ColumnSummaryItemTotalv
                .FieldName = "TOTALV"
                .SummaryType = DevExpress.Data.SummaryItemType.Sum
                .DisplayFormat = "{0:n0}"
                ' The last column is now TOTALV, which places this group sum under it.
                .ShowInGroupColumnFooter = wgrid.Columns(wgrid.Columns.Count - 1)
            End With
            GridView1.GroupSummary.Add(ColumnSummaryItemTotalv)

            ' Binding happens only after every data column and grid column exists, so each grid
            ' field name has a matching DataTable column.
            GridControl1.DataSource = ds.Tables("grade_loja_cor")

            fechar_aguardando()
        Catch ex As Exception
            ' Any exception hides the waiting indicator, shows its message and returns False,
            ' which makes Load dispose the form.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Adds a Sum group summary for the named field, formatted as a whole number with group
    ''' separators. It is shown under the view's last column, which is the caller's just-added
    ''' column. It always returns True.
    ''' </summary>
    Function criar_total_campo(wc_nomecampo As String) As Boolean
        Dim wgrid As ColumnView = GridControl1.MainView

        Dim wc_coluna_total As GridColumn

        Dim ColumnSummaryItemTotal As New DevExpress.XtraGrid.GridGroupSummaryItem()
        With ColumnSummaryItemTotal
            .FieldName = wc_nomecampo
            .SummaryType = DevExpress.Data.SummaryItemType.Sum
            .DisplayFormat = "{0:n0}"
            .ShowInGroupColumnFooter = wgrid.Columns(wgrid.Columns.Count - 1)
        End With
        GridView1.GroupSummary.Add(ColumnSummaryItemTotal)

        Return True
    End Function

    ''' <summary>
    ''' Treats DBNull in either operand as 0. "+" adds, and any other sign subtracts. For example,
    ''' (DBNull, 3, "-") returns -3 and (2, DBNull, "+") returns 2. The Object operands are combined
    ''' late-bound and the result is converted to Integer.
    ''' </summary>
    Function operacao_valores_com_nulo(wn_val1 As Object, wn_val2 As Object, wc_sinal As String) As Integer
        If IsDBNull(wn_val1) = True Then
            wn_val1 = 0
        End If
        If IsDBNull(wn_val2) = True Then
            wn_val2 = 0
        End If
        If wc_sinal = "+" Then
            Return wn_val1 + wn_val2
        Else
            Return wn_val1 - wn_val2
        End If
    End Function

    ''' <summary>
    ''' Turns grid cells into order rows. For every grade_loja_cor row and every column whose name
    ''' starts with "CQTDE" holding a value above 0, it adds one tbFinal row with store,
    ''' model-color, product, size, color and quantity, and marks that color in tbModelo_cor_aux.
    ''' </summary>
    Function criar_tabela_final() As Boolean
        tbFinal.Columns.Clear()
        tbFinal.Rows.Clear()

        tbFinal.Columns.Add("cod_loja", GetType(Integer))
        tbFinal.Columns.Add("cod_modelocor", GetType(Integer))
        tbFinal.Columns.Add("cod_produto", GetType(Integer))
        tbFinal.Columns.Add("cod_tamanho", GetType(Integer))
        tbFinal.Columns.Add("cod_cor", GetType(Integer))
        tbFinal.Columns.Add("qtde", GetType(Integer))

        Dim i, m As Integer
        Dim wc_coluna_grid As String
        Dim wc_codtam_aux As String
        wc_coluna_grid = ""
        wc_codtam_aux = ""

        Dim wn_codtamanho, wn_codproduto As Integer
        wn_codtamanho = 0
        wn_codproduto = 0
        Try

            With ds.Tables("grade_loja_cor")
                For i = 0 To .Rows.Count - 1

                    For m = 0 To .Columns.Count - 1

                        With .Columns(m)
                            wc_coluna_grid = .ColumnName
                            ' Only the first five characters are compared. Columns of any other
                            ' prefix, including XWXZ, VENDA and the totals, are skipped.
                            If Mid(wc_coluna_grid, 1, 5) = "CQTDE" Then

                                If IsDBNull(ds.Tables("grade_loja_cor").Rows(i).Item(wc_coluna_grid)) = False Then
                                    If ds.Tables("grade_loja_cor").Rows(i).Item(wc_coluna_grid) > 0 Then
                                        ' The size code is the text conteudo_linha_apostexto
                                        ' extracts from the column name using the "CQTDE" prefix.
                                        ' It must be non-empty and numeric before Val converts it.
                                        wc_codtam_aux = conteudo_linha_apostexto(wc_coluna_grid, "CQTDE")
                                        If wc_codtam_aux = "" Then
                                            mensagem("Atenção!", "Código do Tamanho vazio.")
                                            ' Each validation failure returns at once with a
                                            ' message. Rows already added to tbFinal remain, and
                                            ' later cells are not examined.
                                            Return False
                                        End If
                                        If my_isnumeric(wc_codtam_aux) = False Then
                                            mensagem("Atenção!", "Código do Tamanho não numérico.")
                                            Return False
                                        Else
                                            wn_codtamanho = Val(wc_codtam_aux)
                                        End If

                                        ' Product 0 is the lookup's "not found" result, so a
                                        ' size/model-color pair with no product stops the whole
                                        ' build.
                                        wn_codproduto = retorna_codigo_produto(wn_codtamanho, ds.Tables("grade_loja_cor").Rows(i).Item("cod_modelocor"))
                                        If wn_codproduto = 0 Then
                                            mensagem("Atenção!", "Código do Produto não encontrado.")
                                            Return False
                                        End If

                                        tbFinal.Rows.Add()
                                        tbFinal.Rows(tbFinal.Rows.Count - 1).Item("cod_loja") = ds.Tables("grade_loja_cor").Rows(i).Item("codigo")
                                        tbFinal.Rows(tbFinal.Rows.Count - 1).Item("cod_modelocor") = ds.Tables("grade_loja_cor").Rows(i).Item("cod_modelocor")
                                        tbFinal.Rows(tbFinal.Rows.Count - 1).Item("cod_produto") = wn_codproduto
                                        tbFinal.Rows(tbFinal.Rows.Count - 1).Item("cod_tamanho") = wn_codtamanho
                                        tbFinal.Rows(tbFinal.Rows.Count - 1).Item("cod_cor") = ds.Tables("grade_loja_cor").Rows(i).Item("cod_cor")
                                        tbFinal.Rows(tbFinal.Rows.Count - 1).Item("qtde") = ds.Tables("grade_loja_cor").Rows(i).Item(wc_coluna_grid)

                                        ' Marks the color once per positive cell. Repeat calls for
                                        ' the same color only set the same flag again.
                                        Call marcar_cor_como_comprada(ds.Tables("grade_loja_cor").Rows(i).Item("cod_modelocor"))

                                    End If
                                End If
                            End If
                        End With
                    Next
                Next
            End With

            ' Returns False with a message when no cell held a positive quantity.
            If tbFinal.Rows.Count = 0 Then
                mensagem("Atenção!", "Informe as quantidades para inclusão do produto.")
                Return False
            End If

        Catch ex As Exception
            ' Reports the error through Err.Description instead of ex.Message. The result is still
            ' False.
            erro_comum(Err.Description)
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Linear scan of lista_produtos. The first row matching both size and model-color supplies its
    ''' codigo, and no match returns 0.
    ''' </summary>
    Function retorna_codigo_produto(wn_codtamanho As Integer, wn_cod_modelocor As Integer) As Integer
        Dim i As Integer
        Dim wn_retorno As Integer
        wn_retorno = 0

        With ds.Tables("lista_produtos")
            For i = 0 To .Rows.Count - 1
                With .Rows(i)
                    If .Item("cod_tamanho") = wn_codtamanho And .Item("cod_modelocor") = wn_cod_modelocor Then
                        wn_retorno = .Item("codigo")
                        Exit For
                    End If
                End With
            Next
        End With

        Return wn_retorno
    End Function

    ''' <summary>
    ''' Sets "ok" to True on the first tbModelo_cor_aux row whose codigo equals the given
    ''' model-color. If no row matches, nothing changes. It always returns True.
    ''' </summary>
    Function marcar_cor_como_comprada(wn_codmodelocor As Integer) As Boolean
        Dim i As Integer

        With tbModelo_cor_aux
            For i = 0 To .Rows.Count - 1
                With .Rows(i)
                    If .Item("codigo") = wn_codmodelocor Then
                        .Item("ok") = True
                        Exit For
                    End If
                End With
            Next
        End With
        ' AcceptChanges commits every pending change in the table, so the rows report an Unchanged
        ' state afterward.
        tbModelo_cor_aux.AcceptChanges()
        Return True
    End Function

    Private Sub navFotos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFotos.LinkClicked
        ' The photo viewer opens only when the digital-folder configuration can be read and
        ' pasta_fotos is not empty. Otherwise the user gets an error or a configuration hint.
        If verifica_nomes_pastas_digitais() = False Then
            erro_comum("Não foi possível verificar a configuração da Pasta Digital")
            Exit Sub
        End If

        If stDigital.pasta_fotos = "" Then
            mensagem("Atenção!", "Para utilizar o arquivo digital de fotos, faça a configuração da PASTA DIGITAL no grupo MANUTENÇÃO.")
            Exit Sub
        Else
            stDigital.so_exibir = True
            ' so_exibir is set first so the viewer opens in display mode. Disposing the default
            ' instance before ShowDialog makes the next access create a new form.
            frmDigitalFotos.Dispose()
            frmDigitalFotos.ShowDialog()
        End If
    End Sub

    Private Sub navUltimosRecebimentos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navUltimosRecebimentos.LinkClicked
        ' Stores this form's name in the shared wc_nomeform before showing frmEstoqueRecebimentos
        ' modally.
        wc_nomeform = Me.Name
        frmEstoqueRecebimentos.ShowDialog()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saves the current column layout under this form's name. Load restores it through
        ' carregar_layout_grid.
        Call salvar_layout_grid(Me.GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Deletes the layout saved under this form's name.
        Call excluir_layout_grid(Me.Name, True)
    End Sub

    ''' <summary>
    ''' For each grid row, it sums every XWXZ cell into the stock total and every VENDA cell into
    ''' the sales total, skipping DBNull. For example, XWXZ1 = 2, XWXZ2 = DBNull and VENDA1 = 1 give
    ''' TOTAL 2 and TOTALV 1. TOTAL and TOTALV themselves do not start with either prefix, so they
    ''' never count toward their own sums.
    ''' </summary>
    Function calcular_total() As Boolean
        Dim wn_totallinha As Integer
        Dim wn_totallinhav As Integer
        wn_totallinha = 0
        wn_totallinhav = 0

        Dim i, m As Integer
        With ds.Tables("grade_loja_cor")
            For i = 0 To .Rows.Count - 1
                With .Rows(i)
                    wn_totallinha = 0
                    wn_totallinhav = 0
                    For m = 0 To ds.Tables("grade_loja_cor").Columns.Count - 1
                        If Mid(ds.Tables("grade_loja_cor").Columns(m).ColumnName, 1, 4) = "XWXZ" Then
                            If IsDBNull(.Item(ds.Tables("grade_loja_cor").Columns(m).ColumnName)) = False Then
                                wn_totallinha = wn_totallinha + .Item(ds.Tables("grade_loja_cor").Columns(m).ColumnName)
                            End If
                        End If
                        If Mid(ds.Tables("grade_loja_cor").Columns(m).ColumnName, 1, 5) = "VENDA" Then
                            If IsDBNull(.Item(ds.Tables("grade_loja_cor").Columns(m).ColumnName)) = False Then
                                wn_totallinhav = wn_totallinhav + .Item(ds.Tables("grade_loja_cor").Columns(m).ColumnName)
                            End If
                        End If
                    Next
                    ' A zero stock sum is not written and a zero sales sum is set to DBNull, so a
                    ' row with no stock or no sales shows blank instead of 0.
                    If wn_totallinha <> 0 Then
                        .Item("TOTAL") = wn_totallinha
                    End If
                    If wn_totallinhav <> 0 Then
                        .Item("TOTALV") = wn_totallinhav
                    Else
                        .Item("TOTALV") = DBNull.Value
                    End If
                End With
            Next
        End With
        Return True
    End Function

    ''' <summary>
    ''' Reloads only the sales figures for the dates in dtInicio and dtFinal. It describes a query
    ''' through the tabelas_SELECT helpers, runs it on the server, and rewrites the VENDA cells.
    ''' Stock values are left as loaded.
    ''' </summary>
    Private Sub fraPeriodo_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        Dim wn_dtconsulta_inicio, wn_dtconsulta_fim As Date
        wn_dtconsulta_inicio = dtInicio.DateTime
        wn_dtconsulta_fim = dtFinal.DateTime

        Dim tbt_t As New DataTable("tabelas")
        Dim tbt_c As New DataTable("campos")
        Dim tbt_j As New DataTable("join")
        Dim tbt_w As New DataTable("where")
        Dim tbt_o As New DataTable("order")
        Dim tbt_g As New DataTable("group")
        tabelas_SELECT_criar(tbt_t, tbt_c, tbt_j, tbt_w, tbt_o, tbt_g)
        ' The query sums venda_item.qtde for stModelo's model, with sale dates between the two
        ' dates inclusive. It is grouped by size, store, model-color and product, and the size
        ' code comes back in the "codigo" column.
        tabelas_SELECT_inserirtabela(tbt_t, "venda_item", "venda_item", 0)

        tabelas_SELECT_inserircampos(tbt_c, "venda_item", "sum(venda_item.qtde) as qtde")
        tabelas_SELECT_inserircampos(tbt_c, "venda_item", "tamanho.codigo")
        tabelas_SELECT_inserircampos(tbt_c, "venda_item", "cod_loja")
        tabelas_SELECT_inserircampos(tbt_c, "venda_item", "cod_modelocor")
        tabelas_SELECT_inserircampos(tbt_c, "venda_item", "produto.codigo as cod_produto")

        tabelas_SELECT_inserirjoin(tbt_j, "venda_item", "inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo")
        tabelas_SELECT_inserirjoin(tbt_j, "venda_item", "inner join produto on venda_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(tbt_j, "venda_item", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        tabelas_SELECT_inserirjoin(tbt_j, "venda_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")

        tabelas_SELECT_inserirwhere(tbt_w, "venda_item", "modelo_cor.cod_modelo", "Int", stModelo.cod_modelo, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(tbt_w, "venda_item", "venda_cabec.dtvenda", "Date", 0, wn_dtconsulta_inicio, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(tbt_w, "venda_item", "venda_cabec.dtvenda", "Date", 0, wn_dtconsulta_fim, "", 0, False, "<=")

        tabelas_SELECT_inserirgroup(tbt_g, "venda_item", "tamanho.codigo")
        tabelas_SELECT_inserirgroup(tbt_g, "venda_item", "cod_loja")
        tabelas_SELECT_inserirgroup(tbt_g, "venda_item", "cod_modelocor")
        tabelas_SELECT_inserirgroup(tbt_g, "venda_item", "produto.codigo")

        Dim tb As New DataTable
        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tb = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbt_t, tbt_c, tbt_w, tbt_j, tbt_o, tbt_g)
            Else
                Dim wf As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' Uses criar_obj_web(5) for the SOAP client, while criar_estoque uses
                ' criar_obj_web(0).
                wf = criar_obj_web(5)
                tb = wf.select_tabelas_padrao_unica(wn_wregcliente, tbt_t, tbt_c, tbt_w, tbt_j, tbt_o, tbt_g)
            End If

            ' The empty-result check runs before any cell is cleared. When tb_Vazia reports the
            ' result empty, an error is shown and the grid keeps the previous sales figures.
            If tb_Vazia(tb) = True Then
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            Dim i, m As Integer
            With ds.Tables("grade_loja_cor")
                For i = 0 To .Rows.Count - 1

                    ' Blanks every VENDA cell first, so a store or color with no sales in the new
                    ' period shows empty instead of keeping old numbers.
                    For m = 0 To .Columns.Count - 1
                        If Mid(.Columns(m).ColumnName, 1, 5) = "VENDA" Then
                            .Rows(i).Item(.Columns(m).ColumnName) = DBNull.Value
                        End If
                    Next

                Next
            End With

            With ds.Tables("grade_loja_cor")
                For i = 0 To .Rows.Count - 1
                    With .Rows(i)
                        With tb
                            For m = 0 To tb.Rows.Count - 1
                                With tb.Rows(m)
                                    ' Matches on store and model-color, and tb's "codigo" (the
                                    ' size code) picks the VENDA column. When rows for different
                                    ' products fall into the same cell, the last one overwrites
                                    ' the earlier ones. A code with no VENDA column throws and
                                    ' ends in the Catch.
                                    If .Item("cod_loja") = ds.Tables("grade_loja_cor").Rows(i).Item("codigo") _
                                        And .Item("cod_modelocor") = ds.Tables("grade_loja_cor").Rows(i).Item("cod_modelocor") Then
                                        ds.Tables("grade_loja_cor").Rows(i).Item("VENDA" & .Item("codigo")) = .Item("qtde")
                                    End If
                                End With

                            Next
                        End With
                    End With
                Next
            End With

            ' Totals are recomputed so TOTALV reflects the new period. RefreshData then repaints
            ' the bound grid and its summaries.
            Call calcular_total()
            GridView1.RefreshData()

            fechar_aguardando()
        Catch ex As Exception
            ' On failure the VENDA cells may already be cleared or partly refilled, and only the
            ' error message is shown.
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub
End Class
