''' <summary>
''' Lets the user change the general access type of the button selected in
''' frmControleAcessoLojaBotao's grid. Load shows that row, and confirm writes the combo value to it
''' and to each tbListaBotoes row with the same key, then sets wl_confirma.
''' </summary>
Public Class frmControleAcessoLojaBotaoManutencao
    ''' <summary>
    ''' The selected button's key, saved at load so confirm can find matching list rows.
    ''' </summary>
    Dim wn_guia, wn_opcao, wn_botao As Integer
    Private Sub frmControleAcessoLojaBotaoManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        UsuariotipoBindingSource.DataSource = frmControleAcessoLoja.tbTipoUsuario
        Dim linha As DataRow = frmControleAcessoLojaBotao.tbBotao.Rows(wn_linhadev(frmControleAcessoLojaBotao.GridView1))
        LabelControl1.Text = linha.Item("descricao")

        cmbAdm.EditValue = linha.Item("tipoacessogeral")

        wn_guia = linha.Item("guia")
        wn_opcao = linha.Item("opcao")
        wn_botao = linha.Item("botao")

        linha = Nothing

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim i As Integer

        ' Confirm reads the grid's current row again, so the grid selection must stay the same
        ' while this form is open.
        Dim linha As DataRow = frmControleAcessoLojaBotao.tbBotao.Rows(wn_linhadev(frmControleAcessoLojaBotao.GridView1))
        linha.Item("tipoacessogeral") = cmbAdm.EditValue
        linha = Nothing

        frmControleAcessoLojaBotao.tbBotao.Rows(wn_linhadev(frmControleAcessoLojaBotao.GridView1)).AcceptChanges()

        For i = 0 To frmControleAcessoLoja.tbListaBotoes.Rows.Count - 1
            linha = frmControleAcessoLoja.tbListaBotoes.Rows(i)
            If linha.Item("guia") = wn_guia And linha.Item("opcao") = wn_opcao And linha.Item("botao") = wn_botao Then
                linha.Item("tipoacessogeral") = cmbAdm.EditValue
            End If
            linha = Nothing
        Next

        frmControleAcessoLoja.tbListaBotoes.AcceptChanges()
        wl_confirma = True
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Closes without saving, leaving wl_confirma unset.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub
End Class
