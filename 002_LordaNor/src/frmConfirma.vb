''' <summary>
''' Yes/no dialog: Load takes its title, text and colour from the shared wc_mensagem_* globals, with
''' "vermelho" giving red and anything else navy. Each button writes its answer to
''' wl_mensagem_confirma and then disposes the form.
''' </summary>
Public Class frmConfirma

    Private Sub frmConfirma_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Título e pergunta vêm de confirma (Rotinas), que lê wl_mensagem_confirma ao fechar.
        Me.Text = wc_mensagem_titulo
        lblCorpo.Text = wc_mensagem_corpo
        If wc_mensagem_cor = "vermelho" Then
            lblCorpo.ForeColor = Color.Red
        Else
            lblCorpo.ForeColor = Color.Navy
        End If
    End Sub

    Private Sub cmdSim_Click(sender As Object, e As EventArgs) Handles cmdSim.Click
        wl_mensagem_confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdNao_Click(sender As Object, e As EventArgs) Handles cmdNao.Click
        wl_mensagem_confirma = False
        Me.Dispose()
    End Sub

End Class
