<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCrediarioFone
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
        Me.lblspinTipo = New DevExpress.XtraEditors.LabelControl()
        Me.spinTipo = New DevExpress.XtraEditors.SpinEdit()
        Me.lbltxtFone = New DevExpress.XtraEditors.LabelControl()
        Me.txtFone = New DevExpress.XtraEditors.TextEdit()
        Me.lbltxtObs = New DevExpress.XtraEditors.LabelControl()
        Me.txtObs = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinTipo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblspinTipo
        '
        Me.lblspinTipo.Location = New System.Drawing.Point(12, 15)
        Me.lblspinTipo.Name = "lblspinTipo"
        Me.lblspinTipo.Text = "Tipo"
        '
        'spinTipo
        '
        Me.spinTipo.Location = New System.Drawing.Point(150, 12)
        Me.spinTipo.Name = "spinTipo"
        Me.spinTipo.Size = New System.Drawing.Size(80, 22)
        Me.spinTipo.TabIndex = 1
        '
        'lbltxtFone
        '
        Me.lbltxtFone.Location = New System.Drawing.Point(12, 47)
        Me.lbltxtFone.Name = "lbltxtFone"
        Me.lbltxtFone.Text = "Telefone"
        '
        'txtFone
        '
        Me.txtFone.Location = New System.Drawing.Point(150, 44)
        Me.txtFone.Name = "txtFone"
        Me.txtFone.Size = New System.Drawing.Size(180, 22)
        Me.txtFone.TabIndex = 2
        '
        'lbltxtObs
        '
        Me.lbltxtObs.Location = New System.Drawing.Point(12, 79)
        Me.lbltxtObs.Name = "lbltxtObs"
        Me.lbltxtObs.Text = "Observação"
        '
        'txtObs
        '
        Me.txtObs.Location = New System.Drawing.Point(150, 76)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Size = New System.Drawing.Size(286, 22)
        Me.txtObs.TabIndex = 3
        '
        'PanelControl1
        '
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(460, 112)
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
        Me.PanelControl1.Controls.Add(Me.lblspinTipo)
        Me.PanelControl1.Controls.Add(Me.spinTipo)
        Me.PanelControl1.Controls.Add(Me.lbltxtFone)
        Me.PanelControl1.Controls.Add(Me.txtFone)
        Me.PanelControl1.Controls.Add(Me.lbltxtObs)
        Me.PanelControl1.Controls.Add(Me.txtObs)
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        '
        'frmCrediarioFone
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 182)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Name = "frmCrediarioFone"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Telefone"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinTipo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblspinTipo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinTipo As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lbltxtFone As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFone As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbltxtObs As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObs As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
End Class
