' Builds a list of products to count in an inventory, keyed by barcode, and keeps a second table
' of the distinct models those products belong to. Codes typed or pasted into TextEdit1 are
' normalized by retorna_codigo, looked up either directly or through the web service depending on
' wc_tipoacesso, and appended by incluir_produto_grid. Deleting a row rebuilds the model table
' through acertar_modelo, so the two tables stay in step. Saving requires every row's counted
' quantity to differ from its stock, then sends per-product differences and the model list to the
' server and closes the form on success.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Public Class frmInventarioSortidos
    Private Sub frmInventarioSortidos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Value 1 selects the branch in retorna_codigo that runs the typed text through Val and
        ' strzeron.
        optCodigo.EditValue = 1
        LabelControl1.Text = stLoja.fantasia
        ' Both tables are emptied together because modelos_inventario_unb is derived from the rows
        ' of inventario_sortido.
        DsInventario.modelos_inventario_unb.Rows.Clear()
        DsInventario.inventario_sortido.Rows.Clear()
    End Sub
    Private Sub cmdBuscar_Click(sender As Object, e As EventArgs) Handles cmdBuscar.Click
        ' confirma is reset so that only a confirmation made inside frmModelos opens the product
        ' dialog; the other fields are set for frmModelos to read.
        stModelo.confirma = False
        stModelo.botao_selecionar = True
        stModelo.so_botao_selecionar = True
        stModelo.cod_fornecedorfiltrar = 0
        frmModelos.ShowDialog()
        If stModelo.confirma Then
            frmInventarioSortidoProduto.ShowDialog()
        End If
    End Sub
    Private Sub TextEdit1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit1.KeyPress
        ' so_numeros_dev decides whether the key is suppressed, but the Return check below reads
        ' KeyChar independently, so Enter still triggers the lookup.
        e.Handled = so_numeros_dev(e, TextEdit1)
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            Dim wc_codigoproduto = retorna_codigo()
            ' A box that is blank after trimming does nothing, so repeated Enter presses on an
            ' empty field are ignored.
            If wc_codigoproduto = "" Then
                Exit Sub
            End If
            incluir_produto_grid(wc_codigoproduto, optCodigo.EditValue)
            ' Clearing and refocusing lets the next code be scanned straight away.
            TextEdit1.Text = ""
            TextEdit1.Focus()
        End If
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim wc_codigoproduto = retorna_codigo()
        If wc_codigoproduto = "" Then
            Exit Sub
        End If
        incluir_produto_grid(wc_codigoproduto, optCodigo.EditValue)
        TextEdit1.Text = ""
        TextEdit1.Focus()
    End Sub
    ''' <summary>
    ''' Returns the normalized code, or an empty string for a blank box; in mode 1 it also writes
    ''' the formatted value back into TextEdit1.
    ''' </summary>
    Function retorna_codigo() As String
        Dim wc_codigoproduto As String = Trim(TextEdit1.Text)
        If wc_codigoproduto = "" Then
            Return ""
        End If
        If optCodigo.EditValue = 1 Then
            ' Val keeps only the leading numeric part of the text, e.g. "789x" becomes 789, before
            ' strzeron formats it with width 13.
            wc_codigoproduto = strzeron(Val(wc_codigoproduto), 13)
            TextEdit1.Text = wc_codigoproduto
        Else
            ' With setting 5 a 14-character code loses its last character; with 7 or 15 a
            ' 13-character code is cut to 12; any other length or setting passes unchanged.
            Select Case wn_sistema_anterior
                Case 5
                    If Len((wc_codigoproduto)) = 14 Then
                        wc_codigoproduto = Mid(wc_codigoproduto, 1, 13)
                    End If
                Case 7
                    If Len((wc_codigoproduto)) = 13 Then
                        wc_codigoproduto = Mid(wc_codigoproduto, 1, 12)
                    End If
                Case 15
                    If Len((wc_codigoproduto)) = 13 Then
                        wc_codigoproduto = Mid(wc_codigoproduto, 1, 12)
                    End If
            End Select
        End If
        Return wc_codigoproduto
    End Function
    ''' <summary>
    ''' Returns True when the product is already listed or was added, and False when the lookup
    ''' fails or finds nothing; the linear search on codbarras keeps each barcode in the list at
    ''' most once.
    ''' </summary>
    Function incluir_produto_grid(wc_codigoproduto As String, wn_tipo As Integer) As Boolean
        Dim wvf = True
        Dim wn_existe As Integer = -1
        For wn_i As Integer = 0 To DsInventario.inventario_sortido.Rows.Count - 1
            With DsInventario.inventario_sortido.Rows(wn_i)
                If .Item("codbarras") = wc_codigoproduto Then
                    wn_existe = wn_i
                    Exit For
                End If
            End With
        Next
        If wn_existe = -1 Then
            Dim dt As New DataTable
            Try
                exibir_aguardando()
                ' "D" calls the lookup function directly; any other value goes through the SOAP
                ' client built by criar_obj_web(0).
                If wc_tipoacesso = "D" Then
                    dt = dsInventario_sortido(wn_wregcliente, wc_codigoproduto, stLoja.codigo, wn_tipo)
                Else
                    Dim wsr As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    wsr = criar_obj_web(0)
                    dt = wsr.dsInventario_sortido(wn_wregcliente, wc_codigoproduto, stLoja.codigo, wn_tipo)
                End If
                fechar_aguardando()
                ' A result rejected by tb_Vazia is reported as a server failure, unlike a
                ' successful query with zero rows, which means the product is not registered.
                If tb_Vazia(dt) Then
                    erro_comum("Não foi possível carregar tabelas do Servidor.")
                    Return False
                End If

                If dt.Rows.Count = 0 Then
                    mensagem("Atenção!", "Produto não cadastrado.")
                    Return False
                End If
                ' Only the first returned row is used, and qtde starts equal to estoque so an
                ' uncounted row can be detected at save time.
                DsInventario.inventario_sortido.Rows.Add()
                With DsInventario.inventario_sortido.Rows(DsInventario.inventario_sortido.Rows.Count - 1)
                    .Item("codbarras") = dt.Rows(0).Item("codbarras")
                    .Item("descricao_modelo") = dt.Rows(0).Item("modelo_descricao")
                    .Item("cor_aux") = dt.Rows(0).Item("cor_aux")
                    .Item("descricao_tamanho") = dt.Rows(0).Item("tamanho_descricao")
                    .Item("cod_produto") = dt.Rows(0).Item("codigo")
                    .Item("descricao_marca") = dt.Rows(0).Item("marca_descricao")
                    .Item("codigo_modelo") = dt.Rows(0).Item("modelo_codigo")
                    .Item("qtde") = dt.Rows(0).Item("estoque")
                    .Item("qtde_estoque") = dt.Rows(0).Item("estoque")
                End With
                ' wn_existe is reused to check whether the model is already listed, so each model
                ' code is added only once.
                wn_existe = -1
                For wn_i As Integer = 0 To DsInventario.modelos_inventario_unb.Rows.Count - 1
                    With DsInventario.modelos_inventario_unb.Rows(wn_i)
                        If .Item("codigo") = dt.Rows(0).Item("modelo_codigo") Then
                            wn_existe = wn_i
                            Exit For
                        End If
                    End With
                Next
                If wn_existe = -1 Then
                    DsInventario.modelos_inventario_unb.Rows.Add()
                    With DsInventario.modelos_inventario_unb.Rows(DsInventario.modelos_inventario_unb.Rows.Count - 1)
                        .Item("codigo") = dt.Rows(0).Item("modelo_codigo")
                        .Item("descricao") = dt.Rows(0).Item("modelo_descricao")
                        .AcceptChanges()
                    End With
                End If
                Return True
            Catch ex As Exception
                fechar_aguardando()
                erro_comum(ex.Message)
                Return False
            End Try
        Else
            mensagem("Atenção!", "Este produto já consta na lista para inventário.")
            ' A duplicate returns True, so callers treat it as a non-error even though nothing was
            ' added.
            Return True
        End If
    End Function
    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If (Not linha_valida(GridView1)) Then Exit Sub
        ' The delete is followed by AcceptChanges so the row leaves the collection at once,
        ' keeping the indexes and Rows.Count used by the loops consistent.
        With DsInventario.inventario_sortido.Rows(wn_linhadev(GridView1))
            .Delete()
            DsInventario.inventario_sortido.AcceptChanges()
            ' Rebuilding removes a model whose last product was just deleted.
            acertar_modelo()
        End With
    End Sub

    ''' <summary>
    ''' Clears the model table and re-adds each product's model the first time it is seen, keeping
    ''' first-seen order; products with models 10, 12, 10 give model rows 10 and 12.
    ''' </summary>
    Function acertar_modelo() As Boolean
        DsInventario.modelos_inventario_unb.Rows.Clear()
        For wn_i As Integer = 0 To DsInventario.inventario_sortido.Rows.Count - 1
            Dim wvf = False
            With DsInventario.inventario_sortido.Rows(wn_i)
                For wn_i2 As Integer = 0 To DsInventario.modelos_inventario_unb.Rows.Count - 1
                    If DsInventario.modelos_inventario_unb.Rows(wn_i2).Item("codigo") = .Item("codigo_modelo") Then
                        wvf = True
                        Exit For
                    End If
                Next
                If Not wvf Then
                    DsInventario.modelos_inventario_unb.Rows.Add()
                    With DsInventario.modelos_inventario_unb.Rows(DsInventario.modelos_inventario_unb.Rows.Count - 1)
                        .Item("codigo") = DsInventario.inventario_sortido.Rows(wn_i).Item("codigo_modelo")
                        .Item("descricao") = DsInventario.inventario_sortido.Rows(wn_i).Item("descricao_modelo")
                        .AcceptChanges()
                    End With
                End If
            End With
        Next
        Return True
    End Function
    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        ' An empty list closes the form without asking.
        If DsInventario.inventario_sortido.Rows.Count = 0 Then
            Me.Dispose()
            Exit Sub
        End If
        If confirma("Cancelar", "Deseja cancelar o processo de inventário ?") Then
            Me.Dispose()
        End If
    End Sub

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        Dim wvf As Boolean = True
        ' Any row whose qtde still equals qtde_estoque blocks the save, so every product must have
        ' its quantity changed, even one whose real count matches stock.
        For wn_i As Integer = 0 To DsInventario.inventario_sortido.Rows.Count - 1
            With DsInventario.inventario_sortido.Rows(wn_i)
                If .Item("qtde") = .Item("qtde_estoque") Then
                    wvf = False
                    Exit For
                End If
            End With
        Next
        If Not wvf Then
            mensagem("Atenção!", "Existem produtos que não tiveram alteração de quantidade.")
            Exit Sub
        End If
        If Not confirma("Efetivar", "Confirma a efetivação do inventário ?") Then
            Exit Sub
        End If
        wvf = False
        exibir_aguardando()
        Dim dt1 As New DataTable("diferencas")
        dt1.Columns.Add("cod_produto", GetType(Integer))
        dt1.Columns.Add("qtde_diferenca", GetType(Integer))
        dt1.Columns.Add("cod_modelo", GetType(Integer))
        dt1.Columns.Add("qtde", GetType(Integer))
        For wn_i As Integer = 0 To DsInventario.inventario_sortido.Rows.Count - 1
            With DsInventario.inventario_sortido.Rows(wn_i)
                dt1.Rows.Add()
                dt1.Rows(dt1.Rows.Count - 1).Item("cod_produto") = .Item("cod_produto")
                ' Difference is stock minus counted: stock 10 counted 7 gives 3, counted 12 gives
                ' -2.
                dt1.Rows(dt1.Rows.Count - 1).Item("qtde_diferenca") = .Item("qtde_estoque") - .Item("qtde")
                dt1.Rows(dt1.Rows.Count - 1).Item("cod_modelo") = .Item("codigo_modelo")
                dt1.Rows(dt1.Rows.Count - 1).Item("qtde") = .Item("qtde")
            End With
        Next
        dt1.AcceptChanges()

        ' dt2 rows are addressed by wn_i because exactly one row is added per iteration.
        Dim dt2 As New DataTable("modelos")
        dt2.Columns.Add("codigo", GetType(Integer))
        For wn_i As Integer = 0 To DsInventario.modelos_inventario_unb.Rows.Count - 1
            dt2.Rows.Add()
            With DsInventario.modelos_inventario_unb.Rows(wn_i)
                dt2.Rows(wn_i).Item("codigo") = .Item("codigo")
            End With
        Next
        dt2.AcceptChanges()

        wvf = True
        Dim dtk As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtk = frmInventario_efetivar_inventario_UmModelo_Servidor(wn_wregcliente, stLoja.codigo, stUsuario.codigo, dt1, dt2)
            Catch ex As Exception
                ' Any exception only clears wvf; its message is discarded and reported below as a
                ' connection failure.
                wvf = False
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsr As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsr = criar_obj_web(5)
                dtk = wsr.frmInventario_efetivar_inventario_UmModelo_Servidor(wn_wregcliente, stLoja.codigo, stUsuario.codigo, dt1, dt2)
            Catch ex As Exception
                wvf = False
            End Try
        End If

        fechar_aguardando()
        If wvf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The server result is read from its first row's vf and mensagem fields; on failure the
        ' server's message is shown and the form stays open.
        If dtk.Rows(0).Item("vf") = False Then
            erro_comum(dtk.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        ' stInventario.confirma tells the caller the inventory was applied before the form is
        ' disposed.
        stInventario.confirma = True
        Me.Dispose()

    End Sub

    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit1.KeyDown
        If e.Control AndAlso e.KeyCode = Keys.V Then
            ' Ctrl+V replaces the whole box with the clipboard text, which the KeyPress filter
            ' does not see.
            TextEdit1.Text = Clipboard.GetText
        End If
    End Sub
End Class
