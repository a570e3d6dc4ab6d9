Imports DevExpress.Utils

''' <summary>
''' A form that lists the active stores in a checked combo and fetches stock rows for the checked
''' stores. The query, grid and binding source it uses are chosen by wn_sistemaecommerce, and it
''' exports the grid that is showing. In mode 4 it can also fill a per-store stock column.
''' </summary>
Public Class frmExportarEstoque

    ''' <summary>
    ''' Holds the result of the last filter, and each filter replaces it whole. cmdEstoqueLoja_Click
    ''' writes into its rows through GridView3's row mapping, so it must be the table behind
    ''' GridView3 when that button runs.
    ''' </summary>
    Dim tbExportar_estoque As New DataTable
    ''' <summary>
    ''' Holds the active stores. Row i matches item i of CheckedComboBoxEdit1, and where_lojas
    ''' relies on that. converte_para_todas_lojas also reads it as the full store list and takes its
    ''' output order from it.
    ''' </summary>
    Dim tbLoja As New DataTable

    Private Sub frmExportarEstoque_Load(sender As Object, e As EventArgs) Handles Me.Load
        carregar_layout_grid(GridView1, Me.Name)

        ' If the store list cannot be loaded, the form is disposed and Load stops before any grid
        ' is shown.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        ' carrega_dataset resets RadioGroup1 to 0, so the default must be set after that call or
        ' it would be overwritten.
        RadioGroup1.EditValue = 2
        ' Each mode shows exactly one of the three grids, and only mode 4 shows cmdEstoqueLoja and
        ' the progress bar. Any other value leaves the visibility as the designer set it.
        Select Case wn_sistemaecommerce
            Case 1, 3
                fraTipoCodigo.Visible = True
                GridControl1.Visible = True
                GridControl2.Visible = False
                GridControl3.Visible = False
                cmdEstoqueLoja.Visible = False
                ProgressBarControl1.Visible = False
            Case 2
                fraTipoCodigo.Visible = False
                GridControl1.Visible = False
                GridControl2.Visible = True
                GridControl3.Visible = False
                cmdEstoqueLoja.Visible = False
                ProgressBarControl1.Visible = False
            Case 4
                fraTipoCodigo.Visible = False
                GridControl1.Visible = False
                GridControl2.Visible = False
                GridControl3.Visible = True
                cmdEstoqueLoja.Visible = True
                ProgressBarControl1.Visible = True
        End Select

    End Sub

    ''' <summary>
    ''' Reloads the store list into tbLoja and the combo. It returns True on success and False after
    ''' showing the error. It binds the current tbExportar_estoque only to the first binding source.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        tbExportar_estoque.Rows.Clear()
        tbLoja.Rows.Clear()
        CheckedComboBoxEdit1.Properties.Items.Clear()
        ' Zero means no code type is chosen, and SimpleButton1_Click refuses to filter with it.
        RadioGroup1.EditValue = 0
        Try
            exibir_aguardando()
            ' With access type "D" the local function is called. Otherwise the method with the
            ' same name is called on the web service client. The other queries in this form follow
            ' the same pattern.
            If wc_tipoacesso = "D" Then
                tbLoja = dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            Else
                Dim req_nv_retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                req_nv_retaguarda = criar_obj_web(0)
                tbLoja = req_nv_retaguarda.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            End If
            Dim i As Integer
            Dim row As DataRow
            ' Each store's fantasia is added unchecked, in tbLoja row order, which keeps the combo
            ' index equal to the tbLoja row index.
            For i = 0 To tbLoja.Rows.Count - 1
                row = tbLoja.Rows(i)
                CheckedComboBoxEdit1.Properties.Items.Add(row("fantasia"))
                CheckedComboBoxEdit1.Properties.Items.Item(i).CheckState = CheckState.Unchecked
            Next
            fechar_aguardando()

            ExportarestoqueBindingSource.DataSource = tbExportar_estoque

            carrega_dataset = True
        Catch ex As Exception
            ' The wait screen is closed on failure as well, before the error message is shown.
            fechar_aguardando()
            erro_comum(ex.Message)
            carrega_dataset = False
        End Try

    End Function

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Dispose()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' The combo text is empty when no store is checked.
        If CheckedComboBoxEdit1.Text = "" Then
            mensagem("Atenção!", "Selecione pelo menos uma loja para filtrar estoque.")
            Exit Sub
        End If
        ' This check applies in every mode, even though the mode 4 query does not take
        ' RadioGroup1's value.
        If RadioGroup1.EditValue = 0 Then
            mensagem("Atenção!", "Selecione o Código que deseja usar para filtrar estoque.")
            Exit Sub
        End If

        If confirma("Filtar", "Pode filtrar os produtos ?") = False Then
            Exit Sub
        End If

        ' Every mode passes the client register, SpinEdit1.Value and the store filter. Modes 1, 2
        ' and 3 also pass the code type. The result replaces tbExportar_estoque and is bound to
        ' that mode's own binding source. If the call fails, the earlier table stays bound.
        Select Case wn_sistemaecommerce
            Case 1, 3
                Try
                    exibir_aguardando()
                    Dim wc_lojas As String = where_lojas()
                    If wc_tipoacesso = "D" Then
                        tbExportar_estoque = dsEstoque_exportar_estoque(wn_wregcliente, RadioGroup1.EditValue, SpinEdit1.Value, wc_lojas)
                    Else
                        Dim req_nv_retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                        req_nv_retaguarda = criar_obj_web(20)
                        tbExportar_estoque = req_nv_retaguarda.dsEstoque_exportar_estoque(wn_wregcliente, RadioGroup1.EditValue, SpinEdit1.Value, wc_lojas)
                    End If
                    fechar_aguardando()
                    ExportarestoqueBindingSource.DataSource = tbExportar_estoque
                Catch ex As Exception
                    fechar_aguardando()
                    erro_comum(ex.Message())
                End Try

            Case 2
                Try
                    exibir_aguardando()
                    Dim wc_lojas As String = where_lojas()
                    If wc_tipoacesso = "D" Then
                        tbExportar_estoque = dsEstoque_exportar_estoque2(wn_wregcliente, RadioGroup1.EditValue, SpinEdit1.Value, wc_lojas)
                    Else
                        Dim req_nv_retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                        req_nv_retaguarda = criar_obj_web(20)
                        tbExportar_estoque = req_nv_retaguarda.dsEstoque_exportar_estoque2(wn_wregcliente, RadioGroup1.EditValue, SpinEdit1.Value, wc_lojas)
                    End If
                    fechar_aguardando()
                    ' Mode 2 feeds GridControl2 through its own binding source.
                    Exportarestoque2BindingSource.DataSource = tbExportar_estoque
                Catch ex As Exception
                    fechar_aguardando()
                    erro_comum(ex.Message())
                End Try
            Case 4
                Try
                    exibir_aguardando()
                    Dim wc_lojas As String = where_lojas()
                    If wc_tipoacesso = "D" Then
                        tbExportar_estoque = dsEstoque_exportar_estoque3(wn_wregcliente, SpinEdit1.Value, wc_lojas)
                    Else
                        Dim req_nv_retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                        req_nv_retaguarda = criar_obj_web(20)
                        tbExportar_estoque = req_nv_retaguarda.dsEstoque_exportar_estoque3(wn_wregcliente, SpinEdit1.Value, wc_lojas)
                    End If
                    fechar_aguardando()
                    ' Mode 4 feeds GridControl3, and cmdEstoqueLoja_Click later writes into these
                    ' same rows.
                    Exportarestoque3BindingSource.DataSource = tbExportar_estoque
                Catch ex As Exception
                    fechar_aguardando()
                    erro_comum(ex.Message())
                End Try

        End Select

    End Sub

    ''' <summary>
    ''' Builds a filter fragment from the checked stores, using each store's codigo taken from
    ''' tbLoja at the same index. For example, if items 0 and 2 are checked with codigo 5 and 9, the
    ''' result is "and (estoque.cod_loja=5 or estoque.cod_loja=9)". If nothing is checked, it
    ''' returns an empty string.
    ''' </summary>
    Function where_lojas() As String
        where_lojas = ""
        Dim indice As Integer
        For indice = 0 To CheckedComboBoxEdit1.Properties.Items.Count - 1
            Dim itm As DevExpress.XtraEditors.Controls.CheckedListBoxItem = CheckedComboBoxEdit1.Properties.Items(indice)

            If itm.CheckState = CheckState.Checked Then
                If where_lojas = "" Then
                    where_lojas = "and (estoque.cod_loja=" & tbLoja.Rows(indice)("codigo")
                Else
                    where_lojas = where_lojas & " or estoque.cod_loja=" & tbLoja.Rows(indice)("codigo")
                End If
            End If
        Next
        ' The closing parenthesis is added only when one was opened.
        If where_lojas <> "" Then
            where_lojas = where_lojas & ")"
        End If
    End Function

    ''' <summary>
    ''' Exports the grid of the current mode, but only once a filter has produced rows. The third
    ''' argument is False for grid 1 and True for grids 2 and 3.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Select Case wn_sistemaecommerce
            Case 1, 3
                If GridView1.RowCount = 0 Then
                    mensagem("Atenção!", "Filtrar os produtos antes de exportar.")
                    Exit Sub
                End If
                exportar_grid(GridControl1, GridView1, False)
            Case 2
                If GridView2.RowCount = 0 Then
                    mensagem("Atenção!", "Filtrar os produtos antes de exportar.")
                    Exit Sub
                End If
                exportar_grid(GridControl2, GridView2, True)
            Case 4
                If GridView3.RowCount = 0 Then
                    mensagem("Atenção!", "Filtrar os produtos antes de exportar.")
                    Exit Sub
                End If
                exportar_grid(GridControl3, GridView3, True)
        End Select

    End Sub

    ''' <summary>
    ''' Fetches every product and store pair with positive stock and groups the pairs into one
    ''' "/"-joined sigla list per product. It then writes that list, expanded over all stores, into
    ''' estoqueporloja for each grid row with qtdtotal above zero.
    ''' </summary>
    Private Sub cmdEstoqueLoja_Click(sender As Object, e As EventArgs) Handles cmdEstoqueLoja.Click
        ' Does nothing until a filter has loaded rows.
        If tbExportar_estoque.Rows.Count = 0 Then Exit Sub
        If confirma("Filtar", "Pode filtrar estoque ?") = False Then
            Exit Sub
        End If

        ' Tabelas
        Dim tb_tabelas As New DataTable("tabelas")
        Dim tb_campos As New DataTable("campos")
        Dim tb_join As New DataTable("join")
        Dim tb_where As New DataTable("where")
        Dim tb_order As New DataTable("order")
        Dim tb_group As New DataTable("group")

        ' Creates the descriptor tables, which the following calls fill to describe the query.
        ' They are passed on with the where table before the join table.
        tabelas_SELECT_criar(tb_tabelas, tb_campos, tb_join, tb_where, tb_order, tb_group)
        tabelas_SELECT_inserirtabela(tb_tabelas, "estoque", "estoque", 0)
        tabelas_SELECT_inserircampos(tb_campos, "estoque", "estoque.cod_produto")
        tabelas_SELECT_inserircampos(tb_campos, "estoque", "loja.siglaloja")
        tabelas_SELECT_inserircampos(tb_campos, "estoque", "estoque.qtde")

        tabelas_SELECT_inserirjoin(tb_join, "estoque", "inner join loja on estoque.cod_loja=loja.codigo")
        ' The filter keeps only stock rows whose estoque.qtde is greater than 0.
        tabelas_SELECT_inserirwhere(tb_where, "estoque", "estoque.qtde", "Int", 0, Today, "", 0, False, ">")
        ' Sorting by product first keeps each product's rows together, and the grouping loop below
        ' depends on that.
        tabelas_SELECT_inserirorder(tb_order, "estoque", "estoque.cod_produto")
        tabelas_SELECT_inserirorder(tb_order, "estoque", "loja.siglaloja")


        Dim tb_estoque As New DataTable
        Dim tb_loja_produto As New DataTable
        tb_loja_produto.Columns.Add("cod_produto", GetType(Int32))
        tb_loja_produto.Columns.Add("siglaloja", GetType(String))
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tb_estoque = select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)
            Else
                Dim req_wc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                req_wc = criar_obj_web(0)
                tb_estoque = req_wc.select_tabelas_padrao_unica(wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_order, tb_group)
            End If

            ' The loop starts a new group whenever cod_produto changes. For rows (10,A), (10,B),
            ' (12,A), reaching product 12 stores (10,"A/B") and resets the list. The last group is
            ' stored after the loop.
            If tb_Vazia(tb_estoque) = False Then
                Dim i As Integer
                Dim wn_codigoproduto As Integer = tb_estoque.Rows(0)("cod_produto")
                Dim wc_siglaloja As String = ""
                For i = 0 To tb_estoque.Rows.Count - 1
                    With tb_estoque.Rows(i)
                        If wn_codigoproduto <> .Item("cod_produto") Then
                            tb_loja_produto.Rows.Add()
                            tb_loja_produto.Rows(tb_loja_produto.Rows.Count - 1).Item("cod_produto") = wn_codigoproduto
                            tb_loja_produto.Rows(tb_loja_produto.Rows.Count - 1).Item("siglaloja") = wc_siglaloja
                            wn_codigoproduto = .Item("cod_produto")
                            wc_siglaloja = ""
                        End If
                        If wc_siglaloja = "" Then
                            wc_siglaloja = .Item("siglaloja")
                        Else
                            wc_siglaloja = wc_siglaloja & "/" & .Item("siglaloja")
                        End If
                    End With
                Next
                ' A group is only stored when the product changes, so the final product has to be
                ' added here.
                tb_loja_produto.Rows.Add()
                tb_loja_produto.Rows(tb_loja_produto.Rows.Count - 1).Item("cod_produto") = wn_codigoproduto
                tb_loja_produto.Rows(tb_loja_produto.Rows.Count - 1).Item("siglaloja") = wc_siglaloja
            End If
            fechar_aguardando()
            ' An empty stock result is reported and the method stops before any grid row is
            ' touched.
            If tb_Vazia(tb_estoque) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message())
            Exit Sub
        End Try

        If tb_Vazia(tb_estoque) Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The bar runs from 0 to the grid's row count and advances one step per row.
        ProgressBarControl1.EditValue = 0
        ProgressBarControl1.Properties.Step = 1
        ProgressBarControl1.Properties.PercentView = True
        ProgressBarControl1.Properties.Maximum = GridView3.RowCount
        ProgressBarControl1.Properties.Minimum = 0
        Dim indicelinha As Integer
        For indicelinha = 0 To GridView3.RowCount - 1
            If GridView3.IsValidRowHandle(indicelinha) Then
                ' GetDataSourceRowIndex maps the view row to the table row, so the right row is
                ' updated even when the grid is sorted or filtered.
                With tbExportar_estoque.Rows(GridView3.GetDataSourceRowIndex(indicelinha))
                    ' Rows with no total stock keep whatever estoqueporloja value they already
                    ' have.
                    If .Item("qtdtotal") > 0 Then
                        .Item("estoqueporloja") = retorna_lojas_estoque(.Item("codigoproduto"), tb_loja_produto)
                    End If
                    ProgressBarControl1.PerformStep()
                    ' Update repaints the bar while the loop holds the UI thread.
                    ProgressBarControl1.Update()
                End With
            End If
        Next

    End Sub

    ''' <summary>
    ''' Scans the grouped table for the first row of the product and returns that row's siglas in
    ''' full store order. It returns an empty string if the product is absent. Each grid row scans
    ''' the whole table.
    ''' </summary>
    Public Function retorna_lojas_estoque(wn_codigoproduto As Integer, tb As DataTable) As String
        retorna_lojas_estoque = ""
        Dim indice As Integer
        For indice = 0 To tb.Rows.Count - 1
            With tb.Rows(indice)
                If .Item("cod_produto") = wn_codigoproduto Then
                    retorna_lojas_estoque = converte_para_todas_lojas(.Item("siglaloja"))
                    Exit Function
                End If
            End With
        Next
    End Function

    ''' <summary>
    ''' Turns a sigla list into one position per store in tbLoja order, skipping the store with
    ''' codigo 1. A store holding stock shows its sigla and any other store shows "-". For stores 1
    ''' M, 2 A, 3 B and 4 C, the input "C/A" gives "A/-/C". An empty input returns an empty string.
    ''' </summary>
    Public Function converte_para_todas_lojas(wc_siglaincial As String) As String
        converte_para_todas_lojas = ""
        If wc_siglaincial <> "" Then

            Dim i As Integer
            For i = 0 To tbLoja.Rows.Count - 1
                With tbLoja.Rows(i)
                    If .Item("codigo") <> 1 Then
                        ' Wrapping both strings in slashes makes the match whole-token, so "A"
                        ' does not match inside "AB". The binary compare is case-sensitive.
                        If InStr("/" & wc_siglaincial & "/", "/" & .Item("siglaloja") & "/", CompareMethod.Binary) = 0 Then
                            If converte_para_todas_lojas = "" Then
                                converte_para_todas_lojas = "-"
                            Else
                                converte_para_todas_lojas = converte_para_todas_lojas & "/" & "-"
                            End If
                        Else
                            If converte_para_todas_lojas = "" Then
                                converte_para_todas_lojas = .Item("siglaloja")
                            Else
                                converte_para_todas_lojas = converte_para_todas_lojas & "/" & .Item("siglaloja")
                            End If

                        End If
                    End If
                End With
            Next
        End If

    End Function

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click

        ' Only GridView1's layout is saved, under this form's name.
        salvar_layout_grid(GridView1, Me.Name, True)

    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click

        ' Deletes the layout stored under this form's name.
        excluir_layout_grid(Me.Name, True)

    End Sub
End Class
