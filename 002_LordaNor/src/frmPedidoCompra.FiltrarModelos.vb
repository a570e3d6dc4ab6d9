' Looks up models by description text or by brand, lists them, and hands the chosen one to a
' grid-entry dialog. Both filters fill tbmodelo, either by a direct call or through the web
' service client depending on wc_tipoacesso, and bind it to ModeloBindingSource. Choosing a row
' copies its fields into stModelo and last-used values into stPedido, then opens one of two
' dialogs. If stModelo.confirma is True afterwards, GridView2 is collapsed and re-sorted. Layouts
' of GridView2 and GridView4 are saved and deleted together.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Partial Public Class frmPedidoCompra
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function ordenar_grid() As Boolean

        ' Existing sorts are cleared first so that only these four keys apply, in SortIndex
        ' priority: store, then model, then model colour, then size. The function always returns
        ' True.
        GridView2.ClearSorting()
        GridView2.Columns("cod_loja").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        GridView2.Columns("cod_loja").SortIndex = 0
        GridView2.Columns("cod_modelo").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        GridView2.Columns("cod_modelo").SortIndex = 1
        GridView2.Columns("cod_modelocor").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        GridView2.Columns("cod_modelocor").SortIndex = 2
        GridView2.Columns("cod_tamanho").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        GridView2.Columns("cod_tamanho").SortIndex = 3
        Return True
    End Function

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Each grid's layout is stored under its own key: GridView2 under the form name, GridView4
        ' under the form name plus "_4". The last argument differs between the two calls.
        salvar_layout_grid(GridView2, Me.Name, True)
        salvar_layout_grid(GridView4, Me.Name & "_4", False)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Uses the same two keys and flags as the save, so both stored layouts are removed.
        excluir_layout_grid(Me.Name, True)
        excluir_layout_grid(Me.Name & "_4", False)
    End Sub

    Private Sub TextEdit2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit2.KeyPress
        ' Character 13 is Enter, so pressing Enter runs the same filter as the frame's button.
        If e.KeyChar = Convert.ToChar(13) Then
            filtrar_descricao()
        End If
    End Sub

    Private Sub cmdMarca_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmdMarca.KeyPress
        If e.KeyChar = Convert.ToChar(13) Then
            filtrar_marca()
        End If
    End Sub
    Private Sub fraDescricao_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles fraDescricao.CustomButtonClick
        filtrar_descricao()
    End Sub

    Private Sub fraMarca_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles fraMarca.CustomButtonClick
        filtrar_marca()
    End Sub

    Public Function filtrar_descricao() As Boolean
        Dim sdescr As String = Trim(TextEdit2.Text)
        ' Blank or whitespace-only text returns False before tbmodelo is cleared, so the current
        ' list stays in place.
        If sdescr = "" Then
            Return False
        End If
        tbmodelo.Rows.Clear()
        Try

            Call exibir_aguardando()

            ' With "D", the query function is called directly. With any other value, the same
            ' query goes through the web service client.
            If wc_tipoacesso = "D" Then
                tbmodelo = dsProduto_modelo_partedescricao(wn_wregcliente, sdescr, True, True)
            Else
                Dim wss As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wss = criar_obj_web(0)
                tbmodelo = wss.dsProduto_modelo_partedescricao(wn_wregcliente, sdescr, True, True)
            End If

            Call fechar_aguardando()

            ' An unusable result is reported as a server load failure. A result with zero rows is
            ' reported separately as model not found.
            If tb_Vazia(tbmodelo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            If tbmodelo.Rows.Count = 0 Then
                mensagem("Atenção!", "Referência/Modelo não encontrado.")
                Return False
            End If

            ModeloBindingSource.DataSource = tbmodelo

            Return True

        Catch ex As Exception

            ' An exception can occur after the waiting indicator was opened, so it is closed here
            ' before the message is shown.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try

    End Function

    Public Function filtrar_marca() As Boolean
        ' Unlike the description filter, the brand filter has no empty-input guard. A brand value
        ' that CInt cannot convert raises an exception, which the Catch reports.
        tbmodelo.Rows.Clear()
        Try

            Call exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbmodelo = dsProduto_modelo_codmarca(wn_wregcliente, CInt(cmdMarca.EditValue), True, True)
            Else
                Dim wss As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wss = criar_obj_web(0)
                tbmodelo = wss.dsProduto_modelo_codmarca(wn_wregcliente, CInt(cmdMarca.EditValue), True, True)
            End If

            Call fechar_aguardando()

            ' There is no separate zero-row message here. A result that passes tb_Vazia is bound
            ' even if it has no rows.
            If tb_Vazia(tbmodelo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ModeloBindingSource.DataSource = tbmodelo

            Return True

        Catch ex As Exception

            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try

    End Function

    Private Sub cmdUsar_Click(sender As Object, e As EventArgs) Handles cmdUsar.Click

        usar_modelo_selecionado()

    End Sub

    Private Sub GridControl3_DoubleClick(sender As Object, e As EventArgs) Handles GridControl3.DoubleClick

        usar_modelo_selecionado()

    End Sub

    Public Function usar_modelo_selecionado() As Object

        If Not linha_valida(GridView4) Then
            Return False
        End If

        ' wn_linhadev converts the focused GridView4 row into an index that is used directly on
        ' tbmodelo.Rows. That row supplies the codes, and the descriptions are looked up in
        ' dsPedCompra's marca, genero and categoria tables.
        Dim wlinha As DataRow = tbmodelo.Rows(wn_linhadev(GridView4))

        stModelo.cod_modelo = wlinha.Item("codigo")
        stModelo.descr_modelo = wlinha.Item("descricao")
        stModelo.descr_marca = find_dataset(dsPedCompra.Tables("marca"), "codigo", "descricao", CInt(wlinha.Item("cod_marca")))
        stModelo.descr_genero = find_dataset(dsPedCompra.Tables("genero"), "codigo", "descricao", CInt(wlinha.Item("cod_genero")))
        stModelo.descr_categoria = find_dataset(dsPedCompra.Tables("categoria"), "codigo", "descricao", CInt(wlinha.Item("cod_categoria")))
        stModelo.cod_marca = wlinha.Item("cod_marca")
        stModelo.confirma = True
        stPedido.ultimomodelousado = stModelo.cod_modelo
        stPedido.ultimomarcausado = stModelo.cod_marca
        stPedido.ultimodescrmodelousado = stModelo.descr_modelo
        stPedido.ultimodescrgenerousado = stModelo.descr_genero

        wlinha = Nothing

        ' confirma is reset to False before the dialog opens, so the re-sort below runs only if it
        ' is True again when the dialog closes.
        stModelo.confirma = False
        stPedido.usouchamadaultimo = False

        ' A value of 1 opens the per-store grid dialog. Any other value opens the free-grid
        ' dialog.
        If optTipoGrade.EditValue = 1 Then
            frmGradeLoja.ShowDialog()
        Else
            frmCompraGradeLivre.ShowDialog()
        End If

        If stModelo.confirma Then
            GridView2.CollapseAllGroups()
            ordenar_grid()
        End If

        ' The return type is Object, but the function only ever returns True or False.
        Return True

    End Function


End Class
