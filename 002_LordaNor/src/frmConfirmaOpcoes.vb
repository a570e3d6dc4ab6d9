''' <summary>
''' Three-choice dialog: Load copies the title, text and three button captions from the shared
''' stConfirma structure. Each button stores its number (1, 2 or 3) in stConfirma.retorno and
''' disposes the form, so the caller reads retorno once the dialog returns.
''' </summary>
Public Class frmConfirmaOpcoes

    Private Sub frmConfirmaOpcoes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = stConfirma.titulo
        lblCorpo.Text = stConfirma.corpo
        cmdBotao1.Text = stConfirma.botao1
        cmdBotao2.Text = stConfirma.botao2
        cmdBotao3.Text = stConfirma.botao3
        ' Fechar a janela sem escolher vale como o terceiro botão (cancelar).
        stConfirma.retorno = 3
    End Sub

    Private Sub cmdBotao1_Click(sender As Object, e As EventArgs) Handles cmdBotao1.Click
        stConfirma.retorno = 1
        Me.Dispose()
    End Sub

    Private Sub cmdBotao2_Click(sender As Object, e As EventArgs) Handles cmdBotao2.Click
        stConfirma.retorno = 2
        Me.Dispose()
    End Sub

    Private Sub cmdBotao3_Click(sender As Object, e As EventArgs) Handles cmdBotao3.Click
        stConfirma.retorno = 3
        Me.Dispose()
    End Sub

End Class
