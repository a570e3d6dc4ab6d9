<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAlteraPrecoPedcompraAjustes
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.calcBruto = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.calcCusto = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.calcVenda = New DevExpress.XtraEditors.CalcEdit()
        Me.fraParcelado = New DevExpress.XtraEditors.GroupControl()
        Me.calcParcelado = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraParcelado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(360, 20)
        Me.LabelControl1.Text = "LabelControl1"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.calcBruto)
        Me.GroupControl5.Location = New System.Drawing.Point(12, 40)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(175, 55)
        Me.GroupControl5.Text = "Preço Bruto"
        '
        'calcBruto
        '
        Me.calcBruto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calcBruto.Name = "calcBruto"
        Me.calcBruto.Properties.DisplayFormat.FormatString = "n2"
        Me.calcBruto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcBruto.TabIndex = 0
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.calcCusto)
        Me.GroupControl3.Location = New System.Drawing.Point(197, 40)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(175, 55)
        Me.GroupControl3.Text = "Preço de Custo"
        '
        'calcCusto
        '
        Me.calcCusto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calcCusto.Name = "calcCusto"
        Me.calcCusto.Properties.DisplayFormat.FormatString = "n2"
        Me.calcCusto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcCusto.TabIndex = 1
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.calcVenda)
        Me.GroupControl4.Location = New System.Drawing.Point(12, 101)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(175, 55)
        Me.GroupControl4.Text = "Preço de Venda"
        '
        'calcVenda
        '
        Me.calcVenda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calcVenda.Name = "calcVenda"
        Me.calcVenda.Properties.DisplayFormat.FormatString = "n2"
        Me.calcVenda.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcVenda.TabIndex = 2
        '
        'fraParcelado
        '
        Me.fraParcelado.Controls.Add(Me.calcParcelado)
        Me.fraParcelado.Location = New System.Drawing.Point(197, 101)
        Me.fraParcelado.Name = "fraParcelado"
        Me.fraParcelado.Size = New System.Drawing.Size(175, 55)
        Me.fraParcelado.Text = "Preço Parcelado"
        '
        'calcParcelado
        '
        Me.calcParcelado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calcParcelado.Name = "calcParcelado"
        Me.calcParcelado.Properties.DisplayFormat.FormatString = "n2"
        Me.calcParcelado.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcParcelado.TabIndex = 3
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.LabelControl2)
        Me.GroupControl6.Location = New System.Drawing.Point(12, 162)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(175, 50)
        Me.GroupControl6.Text = "Bonificação"
        '
        'LabelControl2
        '
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "LabelControl2"
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.LabelControl3)
        Me.GroupControl7.Location = New System.Drawing.Point(197, 162)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(175, 50)
        Me.GroupControl7.Text = "Markup"
        '
        'LabelControl3
        '
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "LabelControl3"
        '
        'cmdCancela
        '
        Me.cmdCancela.Location = New System.Drawing.Point(252, 8)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(120, 34)
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Location = New System.Drawing.Point(122, 8)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(120, 34)
        Me.cmdConfirma.Text = "Confirma"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(384, 50)
        '
        'frmAlteraPrecoPedcompraAjustes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 272)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.GroupControl5)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.fraParcelado)
        Me.Controls.Add(Me.GroupControl6)
        Me.Controls.Add(Me.GroupControl7)
        Me.Controls.Add(Me.PanelControl2)
        Me.Name = "frmAlteraPrecoPedcompraAjustes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Alterar Preço"
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraParcelado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calcBruto As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calcCusto As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calcVenda As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents fraParcelado As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calcParcelado As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
End Class
