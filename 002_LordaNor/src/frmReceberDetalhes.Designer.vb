<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReceberDetalhes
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
        Me.lbltxtNota = New DevExpress.XtraEditors.LabelControl()
        Me.txtNota = New DevExpress.XtraEditors.TextEdit()
        Me.lbldtEmissao = New DevExpress.XtraEditors.LabelControl()
        Me.dtEmissao = New DevExpress.XtraEditors.DateEdit()
        Me.lblcalValor = New DevExpress.XtraEditors.LabelControl()
        Me.calValor = New DevExpress.XtraEditors.CalcEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNota.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtEmissao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbltxtNota
        '
        Me.lbltxtNota.Location = New System.Drawing.Point(12, 15)
        Me.lbltxtNota.Name = "lbltxtNota"
        Me.lbltxtNota.Text = "Número da Nota"
        '
        'txtNota
        '
        Me.txtNota.Location = New System.Drawing.Point(150, 12)
        Me.txtNota.Name = "txtNota"
        Me.txtNota.Size = New System.Drawing.Size(160, 22)
        Me.txtNota.TabIndex = 1
        '
        'lbldtEmissao
        '
        Me.lbldtEmissao.Location = New System.Drawing.Point(12, 47)
        Me.lbldtEmissao.Name = "lbldtEmissao"
        Me.lbldtEmissao.Text = "Emissão"
        '
        'dtEmissao
        '
        Me.dtEmissao.Location = New System.Drawing.Point(150, 44)
        Me.dtEmissao.Name = "dtEmissao"
        Me.dtEmissao.Size = New System.Drawing.Size(160, 22)
        Me.dtEmissao.TabIndex = 2
        '
        'lblcalValor
        '
        Me.lblcalValor.Location = New System.Drawing.Point(12, 79)
        Me.lblcalValor.Name = "lblcalValor"
        Me.lblcalValor.Text = "Valor da Nota"
        '
        'calValor
        '
        Me.calValor.Location = New System.Drawing.Point(150, 76)
        Me.calValor.Name = "calValor"
        Me.calValor.Size = New System.Drawing.Size(160, 22)
        Me.calValor.TabIndex = 3
        Me.calValor.Properties.DisplayFormat.FormatString = "n2"
        Me.calValor.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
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
        Me.PanelControl1.Controls.Add(Me.lbltxtNota)
        Me.PanelControl1.Controls.Add(Me.txtNota)
        Me.PanelControl1.Controls.Add(Me.lbldtEmissao)
        Me.PanelControl1.Controls.Add(Me.dtEmissao)
        Me.PanelControl1.Controls.Add(Me.lblcalValor)
        Me.PanelControl1.Controls.Add(Me.calValor)
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        '
        'frmReceberDetalhes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 182)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Name = "frmReceberDetalhes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dados da Nota"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNota.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtEmissao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbltxtNota As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNota As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbldtEmissao As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtEmissao As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblcalValor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calValor As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
End Class
