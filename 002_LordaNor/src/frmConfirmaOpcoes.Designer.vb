<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfirmaOpcoes
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lblCorpo = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdBotao3 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdBotao2 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdBotao1 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCorpo
        '
        Me.lblCorpo.Location = New System.Drawing.Point(12, 12)
        Me.lblCorpo.Name = "lblCorpo"
        Me.lblCorpo.Size = New System.Drawing.Size(384, 40)
        Me.lblCorpo.TabIndex = 1
        Me.lblCorpo.Text = ""
        '
        'PanelControl1
        '
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(420, 66)
        Me.PanelControl1.TabIndex = 2
        '
        'cmdBotao3
        '
        Me.cmdBotao3.Location = New System.Drawing.Point(280, 8)
        Me.cmdBotao3.Name = "cmdBotao3"
        Me.cmdBotao3.Size = New System.Drawing.Size(120, 34)
        Me.cmdBotao3.Text = ""
        '
        'cmdBotao2
        '
        Me.cmdBotao2.Location = New System.Drawing.Point(150, 8)
        Me.cmdBotao2.Name = "cmdBotao2"
        Me.cmdBotao2.Size = New System.Drawing.Size(120, 34)
        Me.cmdBotao2.Text = ""
        '
        'cmdBotao1
        '
        Me.cmdBotao1.Location = New System.Drawing.Point(20, 8)
        Me.cmdBotao1.Name = "cmdBotao1"
        Me.cmdBotao1.Size = New System.Drawing.Size(120, 34)
        Me.cmdBotao1.Text = ""
        '
        'PanelControl2
        '
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(420, 50)
        Me.PanelControl2.TabIndex = 3
        Me.PanelControl1.Controls.Add(Me.lblCorpo)
        Me.PanelControl2.Controls.Add(Me.cmdBotao3)
        Me.PanelControl2.Controls.Add(Me.cmdBotao2)
        Me.PanelControl2.Controls.Add(Me.cmdBotao1)
        '
        'frmConfirmaOpcoes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 130)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Name = "frmConfirmaOpcoes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Confirmar"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblCorpo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdBotao3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdBotao2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdBotao1 As DevExpress.XtraEditors.SimpleButton
End Class
