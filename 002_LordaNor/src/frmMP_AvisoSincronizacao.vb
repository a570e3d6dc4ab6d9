''' <summary>
''' Shows a status window that repeatedly reads the automatic-sync flag of frmMP_Pedidos on a timer,
''' switching its progress panel between a black "processing" look and a red "paused" look with
''' fraVermelho shown; its button stops both that form's sync timer and its own timer, then disposes
''' the window.
''' </summary>
Public Class frmMP_AvisoSincronizacao

    Private Sub frmMP_AvisoSincronizacao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.fraVermelho.Visible = False
        Me.Timer1.Enabled = True
        Me.Size = New Point(600, 250)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' Turning off the order form's timer stops automatic synchronization itself, not just this
        ' notice.
        frmMP_Pedidos.timer_sincronizar.Enabled = False
        ' The local timer is stopped before Dispose so no further tick runs against this window.
        Me.Timer1.Enabled = False
        Me.Dispose()

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The flag is polled, so the panel changes only on the next tick after the flag changes.
        If frmMP_Pedidos.wl_sincropedidoativo = True Then
            Me.progressPanel1.Caption = "Pedidos em Sincronização Automática"
            Me.progressPanel1.Description = "Processando..."
            Me.progressPanel1.AppearanceCaption.ForeColor = Color.Black
            Me.progressPanel1.AppearanceDescription.ForeColor = Color.Black
            Me.fraVermelho.Visible = False
        Else
            Me.progressPanel1.Caption = "Sincronização em Pausa"
            Me.progressPanel1.Description = "Aguardando..."
            Me.progressPanel1.AppearanceCaption.ForeColor = Color.Red
            Me.progressPanel1.AppearanceDescription.ForeColor = Color.DarkRed
            Me.fraVermelho.Visible = True
        End If
    End Sub

End Class
