Namespace Global.ObraTo
' Asks wc_mensagem_corpo under wc_mensagem_titulo; Sim sets wl_mensagem_confirma.
Public Class frmConfirma
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblCorpo As Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' Builds the whole layout in code: the label fills the form above a 40-pixel bottom panel that
    ''' holds Sim on the left and Não on the right.
    ''' </summary>
    Public Sub New()
        lblCorpo = New Label()
        PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        lblCorpo.Dock = DockStyle.Fill
        lblCorpo.Font = New Font("Tahoma", 12.0F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        lblCorpo.Padding = New Padding(10)
        lblCorpo.TextAlign = ContentAlignment.MiddleCenter
        SimpleButton1.Dock = DockStyle.Left
        SimpleButton1.Size = New Size(90, 36)
        SimpleButton1.Text = "Sim"
        SimpleButton2.Dock = DockStyle.Right
        SimpleButton2.Size = New Size(90, 36)
        SimpleButton2.Text = "Não"
        PanelControl1.Controls.Add(SimpleButton1)
        PanelControl1.Controls.Add(SimpleButton2)
        PanelControl1.Dock = DockStyle.Bottom
        PanelControl1.Size = New Size(450, 40)
        ' Esc clicks Não, so dismissing with the keyboard runs SimpleButton2_Click and records
        ' False.
        CancelButton = SimpleButton2
        ClientSize = New Size(450, 170)
        ' The label is added before the panel so the panel claims the bottom strip first and the
        ' filling label takes only the space above it.
        Controls.Add(lblCorpo)
        Controls.Add(PanelControl1)
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterScreen
    End Sub

    ''' <summary>
    ''' This runs on hide as well as show, hence the guard. The shared values are read at each show,
    ''' so callers must set them first. Only the exact text vermelho gives red, so Vermelho or
    ''' Nothing shows navy. Focus starts on Não, so a stray Enter answers no.
    ''' </summary>
    Private Sub frmConfirma_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Not Visible Then Exit Sub
        Text = wc_mensagem_titulo
        lblCorpo.Text = wc_mensagem_corpo
        lblCorpo.ForeColor = If(wc_mensagem_cor = "vermelho", Color.Red, Color.Navy)
        SimpleButton2.Focus()
    End Sub

    ''' <summary>
    ''' Closing with the title-bar button runs neither handler and leaves wl_mensagem_confirma at
    ''' its earlier value.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        wl_mensagem_confirma = True
        Close()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        wl_mensagem_confirma = False
        Close()
    End Sub
End Class
End Namespace
