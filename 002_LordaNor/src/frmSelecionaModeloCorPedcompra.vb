''' <summary>
''' Offers the distinct model/colour pairs from the purchase order open in the calling form and
''' returns the chosen one through stModeloCor. No server call is made. carrega_dataset reads the
''' item table of frmPedidoCompra or of frmPedidoCompraAjustes, depending on stPedido.formulario,
''' and builds its own three-column table from it. If the order yields no rows, the user is told and
''' the form disposes itself.
''' </summary>
Public Class frmSelecionaModeloCorPedcompra

    Dim tbModeloCor As New DataTable

    Private Sub frmSelecionaModeloCorPedcompra_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    ' Os modelos/cores vêm dos itens do pedido aberto na tela que chamou.
    Function carrega_dataset() As Boolean
        Dim tbItens As DataTable
        If stPedido.formulario = "frmPedidoCompra" Then
            tbItens = frmPedidoCompra.dsPedCompra.Tables("Pedcompra_item")
        Else
            tbItens = frmPedidoCompraAjustes.tbPedcompra_item_ajustes
        End If
        tbModeloCor = New DataTable
        tbModeloCor.Columns.Add("cod_modelocor", GetType(Integer))
        tbModeloCor.Columns.Add("descr_modelo", GetType(String))
        tbModeloCor.Columns.Add("descr_cor", GetType(String))
        For Each dr As DataRow In tbItens.Rows
            ' Reading the current values of a deleted row throws, so these rows must be skipped
            ' before any Item access.
            If dr.RowState = DataRowState.Deleted Then Continue For
            ' Keeps one row per cod_modelocor. For example, three items of the same model/colour
            ' show up as a single line.
            If tbModeloCor.Select("cod_modelocor=" & dr.Item("cod_modelocor")).Length > 0 Then Continue For
            tbModeloCor.Rows.Add(dr.Item("cod_modelocor"), texto_coluna(dr, "descricao_modelo", "modelo_descricao", "descricao"), texto_coluna(dr, "cor_aux", "descricao_cor", "cor_descricao"))
        Next
        If tbModeloCor.Rows.Count = 0 Then
            mensagem("Atenção!", "Pedido sem itens.")
            Return False
        End If
        GridControl1.DataSource = tbModeloCor
        Return True
    End Function

    ''' <summary>
    ''' Returns the first named column that exists in the row's table and is not null, so either
    ''' item table can be read whatever its description columns are called. Returns "" when none
    ''' match.
    ''' </summary>
    Private Function texto_coluna(ByVal dr As DataRow, ByVal ParamArray colunas() As String) As String
        For Each wc_coluna As String In colunas
            If dr.Table.Columns.Contains(wc_coluna) AndAlso Not IsDBNull(dr.Item(wc_coluna)) Then Return dr.Item(wc_coluna)
        Next
        Return ""
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If Not linha_valida(GridView1) Then Exit Sub
        With tbModeloCor.Rows(wn_linhadev(GridView1))
            stModeloCor.cod_modelocor = .Item("cod_modelocor")
            stModeloCor.descr_modelo = .Item("descr_modelo")
            stModeloCor.descr_cor = .Item("descr_cor")
        End With
        stModeloCor.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
