<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfirma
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
        Me.lblCorpo = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.cmdSim = New DevExpress.XtraEditors.SimpleButton
        Me.cmdNao = New DevExpress.XtraEditors.SimpleButton
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblCorpo
        '
        Me.lblCorpo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorpo.Appearance.Options.UseFont = True
        Me.lblCorpo.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCorpo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCorpo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCorpo.Location = New System.Drawing.Point(0, 0)
        Me.lblCorpo.Name = "lblCorpo"
        Me.lblCorpo.Padding = New System.Windows.Forms.Padding(10)
        Me.lblCorpo.Size = New System.Drawing.Size(450, 130)
        Me.lblCorpo.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.cmdSim)
        Me.PanelControl1.Controls.Add(Me.cmdNao)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 130)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(450, 40)
        Me.PanelControl1.TabIndex = 1
        '
        'cmdSim
        '
        Me.cmdSim.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdSim.Location = New System.Drawing.Point(2, 2)
        Me.cmdSim.Name = "cmdSim"
        Me.cmdSim.Size = New System.Drawing.Size(90, 36)
        Me.cmdSim.TabIndex = 2
        Me.cmdSim.Text = "Sim"
        '
        'cmdNao
        '
        Me.cmdNao.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdNao.Location = New System.Drawing.Point(358, 2)
        Me.cmdNao.Name = "cmdNao"
        Me.cmdNao.Size = New System.Drawing.Size(90, 36)
        Me.cmdNao.TabIndex = 3
        Me.cmdNao.Text = "Não"
        '
        'frmConfirma
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(450, 170)
        Me.Controls.Add(Me.lblCorpo)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmConfirma"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblCorpo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdSim As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdNao As DevExpress.XtraEditors.SimpleButton
End Class
