''' <summary>
''' Shows a message whose title, body and colour are read from shared variables at load, red for
''' "vermelho" and navy otherwise. OK disposes it.
''' </summary>
Public Class frmMensagem

    Private Sub frmMensagem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Título, texto e cor vêm de mensagem / erro_comum (Rotinas).
        Me.Text = wc_mensagem_titulo
        lblCorpo.Text = wc_mensagem_corpo
        If wc_mensagem_cor = "vermelho" Then
            lblCorpo.ForeColor = Color.Red
        Else
            lblCorpo.ForeColor = Color.Navy
        End If
    End Sub

    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
        Me.Dispose()
    End Sub

End Class
