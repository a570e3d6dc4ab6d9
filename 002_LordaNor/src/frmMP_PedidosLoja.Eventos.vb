Partial Public Class frmMP_PedidosLoja

    ''' <summary>
    ''' Option value 1 turns on the store combo. carregar_pedidos reads cmbLoja only in that same
    ''' case, so with any other option the combo's value is ignored.
    ''' </summary>
    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        cmbLoja.Enabled = (optLoja.EditValue = 1)
    End Sub

    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        ' Both grids keep the keys that Load reads.
        salvar_layout_grid(GridView1, Me.Name, False)
        salvar_layout_grid(GridView2, Me.Name & "2", True)
    End Sub

    ''' <summary>
    ''' Deletion uses the same two keys as the save: the form name for the first grid and the form
    ''' name plus "2" for the second.
    ''' </summary>
    Private Sub cmdExcluiLayout2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        excluir_layout_grid(Me.Name, False)
        excluir_layout_grid(Me.Name & "2", True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Disposing the form closes it and releases its controls and bound data.
        Me.Dispose()
    End Sub

End Class
