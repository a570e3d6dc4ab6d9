<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCredPegaScore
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
        Me.lbloptRestricao = New DevExpress.XtraEditors.LabelControl()
        Me.optRestricao = New DevExpress.XtraEditors.RadioGroup()
        Me.lblspinScore = New DevExpress.XtraEditors.LabelControl()
        Me.spinScore = New DevExpress.XtraEditors.SpinEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optRestricao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinScore.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbloptRestricao
        '
        Me.lbloptRestricao.Location = New System.Drawing.Point(12, 15)
        Me.lbloptRestricao.Name = "lbloptRestricao"
        Me.lbloptRestricao.Text = "Restrição"
        '
        'optRestricao
        '
        Me.optRestricao.Location = New System.Drawing.Point(150, 12)
        Me.optRestricao.Name = "optRestricao"
        Me.optRestricao.Size = New System.Drawing.Size(240, 32)
        Me.optRestricao.TabIndex = 1
        Me.optRestricao.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Sim")})
        '
        'lblspinScore
        '
        Me.lblspinScore.Location = New System.Drawing.Point(12, 57)
        Me.lblspinScore.Name = "lblspinScore"
        Me.lblspinScore.Text = "Score"
        '
        'spinScore
        '
        Me.spinScore.Location = New System.Drawing.Point(150, 54)
        Me.spinScore.Name = "spinScore"
        Me.spinScore.Size = New System.Drawing.Size(120, 22)
        Me.spinScore.TabIndex = 2
        '
        'PanelControl1
        '
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(460, 90)
        Me.PanelControl1.TabIndex = 2
        '
        'cmdCancela
        '
        Me.cmdCancela.Location = New System.Drawing.Point(320, 8)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(120, 34)
        Me.cmdCancela.Text = "Cancelar"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Location = New System.Drawing.Point(190, 8)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(120, 34)
        Me.cmdConfirma.Text = "Confirmar"
        '
        'PanelControl2
        '
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(460, 50)
        Me.PanelControl2.TabIndex = 3
        Me.PanelControl1.Controls.Add(Me.lbloptRestricao)
        Me.PanelControl1.Controls.Add(Me.optRestricao)
        Me.PanelControl1.Controls.Add(Me.lblspinScore)
        Me.PanelControl1.Controls.Add(Me.spinScore)
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        '
        'frmCredPegaScore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 148)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Name = "frmCredPegaScore"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Score de Crédito"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optRestricao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinScore.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbloptRestricao As DevExpress.XtraEditors.LabelControl
    Friend WithEvents optRestricao As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblspinScore As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinScore As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
End Class
