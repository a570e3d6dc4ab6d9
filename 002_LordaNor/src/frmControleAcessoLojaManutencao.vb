''' <summary>
''' Edits the three machine columns of the option row selected in frmControleAcessoLoja's GridView1.
''' Loading copies that row into the controls, and confirming writes the combo values back to the
''' same row index, so the grid selection must stay put while this form is open.
''' </summary>
Public Class frmControleAcessoLojaManutencao

    Private Sub frmControleAcessoLojaManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Dados de usuário
        Me.UsuariotipoBindingSource.DataSource = frmControleAcessoLoja.tbTipoUsuario

        Dim lrdr As DataRow

        lrdr = frmControleAcessoLoja.tbListaOpcoes.Rows(wn_linhadev(frmControleAcessoLoja.GridView1))
        Me.LabelControl1.Text = lrdr("descricao")
        Me.cmbAdm.EditValue = lrdr("maquina_adm")
        Me.cmbCaixa.EditValue = lrdr("maquina_caixa")
        Me.cmbPDV.EditValue = lrdr("maquina_pdv")

        lrdr = Nothing
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        Dim lrdr As DataRow
        lrdr = frmControleAcessoLoja.tbListaOpcoes.Rows(wn_linhadev(frmControleAcessoLoja.GridView1))
        lrdr("maquina_adm") = Me.cmbAdm.EditValue
        lrdr("maquina_caixa") = Me.cmbCaixa.EditValue
        lrdr("maquina_pdv") = Me.cmbPDV.EditValue
        lrdr = Nothing
        ' AcceptChanges keeps the new values as the row's original ones, leaving it Unchanged.
        frmControleAcessoLoja.tbListaOpcoes.Rows(wn_linhadev(frmControleAcessoLoja.GridView1)).AcceptChanges()

        wl_confirma = True

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Closes without touching the row or wl_confirma.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub
End Class
