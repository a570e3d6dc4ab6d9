Partial Public Class frmInicial
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmInicial_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        padroes_de_tela()

        ' Sem login confirmado (usuário, senha, computador e licença) a Retaguarda não abre.
        stLogin.confirma = False
        frmUsuarioSenha1.ShowDialog()
        If Not stLogin.confirma Then
            Me.Close()
            Exit Sub
        End If
        ' After login, the title, version label and bar buttons follow the logged user, before the
        ' licence is checked.
        visual_login("IN")
        Me.Text = "LordaNor - " & stUsuario.descricao
        lblVersao.Text = wc_versao
        liberar_bloquear_botoes_ribbon(ribGeral)

        ' A failed licence closes the form before any data is loaded.
        If Not valida_licenca() Then
            Me.Close()
            Exit Sub
        End If

        ' The splash covers only carregar_dataset; a False from it closes the form.
        exibir_splash()
        If Not carregar_dataset() Then
            Me.Close()
            Exit Sub
        End If
        fechar_splash()
    End Sub

End Class
