<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEscolherFormaPagto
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
        Me.lblcalValor = New DevExpress.XtraEditors.LabelControl()
        Me.calValor = New DevExpress.XtraEditors.CalcEdit()
        Me.lblspinParcelas = New DevExpress.XtraEditors.LabelControl()
        Me.spinParcelas = New DevExpress.XtraEditors.SpinEdit()
        Me.lbltxtNSU = New DevExpress.XtraEditors.LabelControl()
        Me.txtNSU = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinParcelas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNSU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblcalValor
        '
        Me.lblcalValor.Location = New System.Drawing.Point(12, 15)
        Me.lblcalValor.Name = "lblcalValor"
        Me.lblcalValor.Text = "Valor"
        '
        'calValor
        '
        Me.calValor.Location = New System.Drawing.Point(150, 12)
        Me.calValor.Name = "calValor"
        Me.calValor.Size = New System.Drawing.Size(150, 22)
        Me.calValor.TabIndex = 1
        Me.calValor.Properties.DisplayFormat.FormatString = "n2"
        Me.calValor.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'lblspinParcelas
        '
        Me.lblspinParcelas.Location = New System.Drawing.Point(12, 47)
        Me.lblspinParcelas.Name = "lblspinParcelas"
        Me.lblspinParcelas.Text = "Parcelas"
        '
        'spinParcelas
        '
        Me.spinParcelas.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinParcelas.Location = New System.Drawing.Point(150, 44)
        Me.spinParcelas.Name = "spinParcelas"
        Me.spinParcelas.Properties.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.spinParcelas.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinParcelas.Size = New System.Drawing.Size(150, 22)
        Me.spinParcelas.TabIndex = 2
        '
        'lbltxtNSU
        '
        Me.lbltxtNSU.Location = New System.Drawing.Point(12, 79)
        Me.lbltxtNSU.Name = "lbltxtNSU"
        Me.lbltxtNSU.Text = "NSU"
        '
        'txtNSU
        '
        Me.txtNSU.Location = New System.Drawing.Point(150, 76)
        Me.txtNSU.Name = "txtNSU"
        Me.txtNSU.Size = New System.Drawing.Size(150, 22)
        Me.txtNSU.TabIndex = 3
        '
        'PanelControl1
        '
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(480, 112)
        Me.PanelControl1.TabIndex = 2
        '
        'coldescricao
        '
        Me.coldescricao.Caption = "Forma de Pagamento"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 0
        Me.coldescricao.OptionsColumn.AllowEdit = False
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(480, 250)
        Me.GridControl1.TabIndex = 10
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescricao})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        '
        'cmdCancela
        '
        Me.cmdCancela.Location = New System.Drawing.Point(340, 8)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(120, 34)
        Me.cmdCancela.Text = "Cancelar"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Location = New System.Drawing.Point(210, 8)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(120, 34)
        Me.cmdConfirma.Text = "Confirmar"
        '
        'PanelControl2
        '
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(480, 50)
        Me.PanelControl2.TabIndex = 3
        Me.PanelControl1.Controls.Add(Me.lblcalValor)
        Me.PanelControl1.Controls.Add(Me.calValor)
        Me.PanelControl1.Controls.Add(Me.lblspinParcelas)
        Me.PanelControl1.Controls.Add(Me.spinParcelas)
        Me.PanelControl1.Controls.Add(Me.lbltxtNSU)
        Me.PanelControl1.Controls.Add(Me.txtNSU)
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        '
        'frmEscolherFormaPagto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 444)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Name = "frmEscolherFormaPagto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Forma de Pagamento"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinParcelas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNSU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblcalValor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calValor As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblspinParcelas As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinParcelas As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lbltxtNSU As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNSU As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
End Class
