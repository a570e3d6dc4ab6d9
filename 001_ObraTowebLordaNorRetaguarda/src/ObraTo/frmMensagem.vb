Namespace Global.ObraTo
' Shows wc_mensagem_titulo and wc_mensagem_corpo in the colour wc_mensagem_cor (vermelho for errors, azul otherwise).
Public Class frmMensagem
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblCorpo As Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' Same layout as the confirmation dialog, but with a single OK button docked right in the
    ''' bottom panel.
    ''' </summary>
    Public Sub New()
        lblCorpo = New Label()
        PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        lblCorpo.Dock = DockStyle.Fill
        lblCorpo.Font = New Font("Tahoma", 12.0F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        lblCorpo.Padding = New Padding(10)
        lblCorpo.TextAlign = ContentAlignment.MiddleCenter
        SimpleButton1.Dock = DockStyle.Right
        SimpleButton1.Size = New Size(90, 36)
        SimpleButton1.Text = "OK"
        PanelControl1.Controls.Add(SimpleButton1)
        PanelControl1.Dock = DockStyle.Bottom
        PanelControl1.Size = New Size(450, 40)
        ' Enter anywhere on the form clicks OK and closes it.
        AcceptButton = SimpleButton1
        ClientSize = New Size(450, 170)
        Controls.Add(lblCorpo)
        Controls.Add(PanelControl1)
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterScreen
    End Sub

    ''' <summary>
    ''' This skips the hide event. On each show it reloads the title, text and colour from the
    ''' shared values. The colour test is an exact, case-sensitive match, so Vermelho, azul or
    ''' Nothing all show navy.
    ''' </summary>
    Private Sub frmMensagem_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Not Visible Then Exit Sub
        Text = wc_mensagem_titulo
        lblCorpo.Text = wc_mensagem_corpo
        If wc_mensagem_cor = "vermelho" Then
            lblCorpo.ForeColor = Color.Red
        Else
            lblCorpo.ForeColor = Color.Navy
        End If
        SimpleButton1.Focus()
    End Sub

    ''' <summary>
    ''' This only closes the form. It writes no shared value, so the caller learns nothing about how
    ''' the form was dismissed.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Close()
    End Sub
End Class
End Namespace
