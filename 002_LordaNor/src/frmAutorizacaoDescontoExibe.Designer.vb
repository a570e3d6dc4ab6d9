<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAutorizacaoDescontoExibe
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
        Me.lbltxtData = New DevExpress.XtraEditors.LabelControl()
        Me.txtData = New DevExpress.XtraEditors.TextEdit()
        Me.lbltxtSolicitacao = New DevExpress.XtraEditors.LabelControl()
        Me.txtSolicitacao = New DevExpress.XtraEditors.TextEdit()
        Me.lbltxtAprovacao = New DevExpress.XtraEditors.LabelControl()
        Me.txtAprovacao = New DevExpress.XtraEditors.TextEdit()
        Me.lblcalOriginal = New DevExpress.XtraEditors.LabelControl()
        Me.calOriginal = New DevExpress.XtraEditors.CalcEdit()
        Me.lblcalDesconto = New DevExpress.XtraEditors.LabelControl()
        Me.calDesconto = New DevExpress.XtraEditors.CalcEdit()
        Me.lblcalLiquido = New DevExpress.XtraEditors.LabelControl()
        Me.calLiquido = New DevExpress.XtraEditors.CalcEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSolicitacao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAprovacao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calOriginal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calDesconto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calLiquido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbltxtData
        '
        Me.lbltxtData.Location = New System.Drawing.Point(12, 15)
        Me.lbltxtData.Name = "lbltxtData"
        Me.lbltxtData.Text = "Data"
        '
        'txtData
        '
        Me.txtData.Location = New System.Drawing.Point(150, 12)
        Me.txtData.Name = "txtData"
        Me.txtData.Size = New System.Drawing.Size(120, 22)
        Me.txtData.TabIndex = 1
        Me.txtData.Properties.ReadOnly = True
        '
        'lbltxtSolicitacao
        '
        Me.lbltxtSolicitacao.Location = New System.Drawing.Point(12, 47)
        Me.lbltxtSolicitacao.Name = "lbltxtSolicitacao"
        Me.lbltxtSolicitacao.Text = "Solicitação"
        '
        'txtSolicitacao
        '
        Me.txtSolicitacao.Location = New System.Drawing.Point(150, 44)
        Me.txtSolicitacao.Name = "txtSolicitacao"
        Me.txtSolicitacao.Size = New System.Drawing.Size(286, 22)
        Me.txtSolicitacao.TabIndex = 2
        Me.txtSolicitacao.Properties.ReadOnly = True
        '
        'lbltxtAprovacao
        '
        Me.lbltxtAprovacao.Location = New System.Drawing.Point(12, 79)
        Me.lbltxtAprovacao.Name = "lbltxtAprovacao"
        Me.lbltxtAprovacao.Text = "Aprovação"
        '
        'txtAprovacao
        '
        Me.txtAprovacao.Location = New System.Drawing.Point(150, 76)
        Me.txtAprovacao.Name = "txtAprovacao"
        Me.txtAprovacao.Size = New System.Drawing.Size(286, 22)
        Me.txtAprovacao.TabIndex = 3
        Me.txtAprovacao.Properties.ReadOnly = True
        '
        'lblcalOriginal
        '
        Me.lblcalOriginal.Location = New System.Drawing.Point(12, 111)
        Me.lblcalOriginal.Name = "lblcalOriginal"
        Me.lblcalOriginal.Text = "Valor Original"
        '
        'calOriginal
        '
        Me.calOriginal.Location = New System.Drawing.Point(150, 108)
        Me.calOriginal.Name = "calOriginal"
        Me.calOriginal.Size = New System.Drawing.Size(120, 22)
        Me.calOriginal.TabIndex = 4
        Me.calOriginal.Properties.DisplayFormat.FormatString = "n2"
        Me.calOriginal.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calOriginal.Properties.ReadOnly = True
        '
        'lblcalDesconto
        '
        Me.lblcalDesconto.Location = New System.Drawing.Point(12, 143)
        Me.lblcalDesconto.Name = "lblcalDesconto"
        Me.lblcalDesconto.Text = "Desconto"
        '
        'calDesconto
        '
        Me.calDesconto.Location = New System.Drawing.Point(150, 140)
        Me.calDesconto.Name = "calDesconto"
        Me.calDesconto.Size = New System.Drawing.Size(120, 22)
        Me.calDesconto.TabIndex = 5
        Me.calDesconto.Properties.DisplayFormat.FormatString = "n2"
        Me.calDesconto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calDesconto.Properties.ReadOnly = True
        '
        'lblcalLiquido
        '
        Me.lblcalLiquido.Location = New System.Drawing.Point(12, 175)
        Me.lblcalLiquido.Name = "lblcalLiquido"
        Me.lblcalLiquido.Text = "Valor Líquido"
        '
        'calLiquido
        '
        Me.calLiquido.Location = New System.Drawing.Point(150, 172)
        Me.calLiquido.Name = "calLiquido"
        Me.calLiquido.Size = New System.Drawing.Size(120, 22)
        Me.calLiquido.TabIndex = 6
        Me.calLiquido.Properties.DisplayFormat.FormatString = "n2"
        Me.calLiquido.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calLiquido.Properties.ReadOnly = True
        '
        'PanelControl1
        '
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(460, 208)
        Me.PanelControl1.TabIndex = 2
        '
        'cmdCancela
        '
        Me.cmdCancela.Location = New System.Drawing.Point(320, 8)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(120, 34)
        Me.cmdCancela.Text = "Sair"
        '
        'PanelControl2
        '
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(460, 50)
        Me.PanelControl2.TabIndex = 3
        Me.PanelControl1.Controls.Add(Me.lbltxtData)
        Me.PanelControl1.Controls.Add(Me.txtData)
        Me.PanelControl1.Controls.Add(Me.lbltxtSolicitacao)
        Me.PanelControl1.Controls.Add(Me.txtSolicitacao)
        Me.PanelControl1.Controls.Add(Me.lbltxtAprovacao)
        Me.PanelControl1.Controls.Add(Me.txtAprovacao)
        Me.PanelControl1.Controls.Add(Me.lblcalOriginal)
        Me.PanelControl1.Controls.Add(Me.calOriginal)
        Me.PanelControl1.Controls.Add(Me.lblcalDesconto)
        Me.PanelControl1.Controls.Add(Me.calDesconto)
        Me.PanelControl1.Controls.Add(Me.lblcalLiquido)
        Me.PanelControl1.Controls.Add(Me.calLiquido)
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        '
        'frmAutorizacaoDescontoExibe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 300)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Name = "frmAutorizacaoDescontoExibe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Autorização de Desconto"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSolicitacao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAprovacao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calOriginal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calDesconto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calLiquido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbltxtData As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtData As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbltxtSolicitacao As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSolicitacao As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbltxtAprovacao As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAprovacao As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblcalOriginal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calOriginal As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblcalDesconto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calDesconto As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblcalLiquido As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calLiquido As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
End Class
