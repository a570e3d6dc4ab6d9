Partial Public Class frmCO_LeituraArquivo

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Both layout buttons pass Me.Name, so saving and deleting act on the same key.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub navLojasConciliadas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLojasConciliadas.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        ' The file code goes into the shared stConcilia before the modal dialog opens, so this
        ' assignment must come first; that shared value is how this handler passes the selected
        ' file to the dialog.
        stConcilia.codigoarquivo = tbArquivos.Rows(wn_linhadev(GridView1))("codigo")
        frmCO_DetalhesLojas.ShowDialog()
    End Sub

End Class
