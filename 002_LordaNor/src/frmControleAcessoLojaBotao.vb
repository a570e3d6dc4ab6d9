''' <summary>
''' Lists the buttons of the option selected in frmControleAcessoLoja's grid by filtering a copy of
''' its button table to that row's guia and opcao, binding it beside the user types. With no
''' matching buttons it warns and disposes itself; otherwise Configurar opens the maintenance dialog
''' for a valid selected row.
''' </summary>
Public Class frmControleAcessoLojaBotao
    Public tbBotao As New DataTable
    Private Sub frmControleAcessoLojaBotao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Works on a copy, so deleting rows here leaves the parent form's table intact.
        tbBotao = frmControleAcessoLoja.tbListaBotoes.Copy
        Dim r As DataRow
        Dim guia, opcao, i As Integer
        r = frmControleAcessoLoja.tbListaOpcoes.Rows(wn_linhadev(frmControleAcessoLoja.GridView1))
        guia = r.Item("guia")
        opcao = r.Item("opcao")
        r = Nothing
        ' Walks backwards so removing a row never shifts indices still to be visited.
        For i = tbBotao.Rows.Count - 1 To 0 Step -1
            If tbBotao.Rows(i).Item("guia") <> guia Or tbBotao.Rows(i).Item("opcao") <> opcao Then
                tbBotao.Rows(i).Delete()
            End If
        Next
        ' Commits the deletions so Count below counts only matching rows.
        tbBotao.AcceptChanges()
        If tbBotao.Rows.Count = 0 Then
            mensagem("Atenção!", "Esta oção não tem detalhes para configuração!")
            Dispose()
        Else
            AcessolistabotoesBindingSource.DataSource = tbBotao
            UsuariotipoBindingSource.DataSource = frmControleAcessoLoja.tbTipoUsuario
        End If
    End Sub

    Private Sub navConfigurar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navConfigurar.LinkClicked
        If Not linha_valida(GridView1) Then Return
        frmControleAcessoLojaBotaoManutencao.ShowDialog()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub

End Class
