<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCO_VerParcela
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
        Me.lblStatus = New DevExpress.XtraEditors.LabelControl()
        Me.lblForma = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colnparcela = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtvencimento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlbruto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlliquido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colnparcela2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvencimento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalorbruto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalorliquido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(12, 10)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Text = "Status"
        '
        'lblForma
        '
        Me.lblForma.Location = New System.Drawing.Point(12, 32)
        Me.lblForma.Name = "lblForma"
        Me.lblForma.Text = ""
        '
        'PanelControl1
        '
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(560, 56)
        Me.PanelControl1.TabIndex = 0
        Me.PanelControl1.Controls.Add(Me.lblStatus)
        Me.PanelControl1.Controls.Add(Me.lblForma)
        '
        'colnparcela
        '
        Me.colnparcela.Caption = "Parcela"
        Me.colnparcela.FieldName = "nparcela"
        Me.colnparcela.Name = "colnparcela"
        Me.colnparcela.OptionsColumn.AllowEdit = False
        Me.colnparcela.Visible = True
        Me.colnparcela.VisibleIndex = 0
        '
        'coldtvencimento
        '
        Me.coldtvencimento.Caption = "Vencimento"
        Me.coldtvencimento.FieldName = "dtvencimento"
        Me.coldtvencimento.Name = "coldtvencimento"
        Me.coldtvencimento.DisplayFormat.FormatString = "d"
        Me.coldtvencimento.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtvencimento.OptionsColumn.AllowEdit = False
        Me.coldtvencimento.Visible = True
        Me.coldtvencimento.VisibleIndex = 1
        '
        'colvlbruto
        '
        Me.colvlbruto.Caption = "Valor Bruto"
        Me.colvlbruto.FieldName = "vlbruto"
        Me.colvlbruto.Name = "colvlbruto"
        Me.colvlbruto.DisplayFormat.FormatString = "n2"
        Me.colvlbruto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlbruto.OptionsColumn.AllowEdit = False
        Me.colvlbruto.Visible = True
        Me.colvlbruto.VisibleIndex = 2
        '
        'colvlliquido
        '
        Me.colvlliquido.Caption = "Valor Líquido"
        Me.colvlliquido.FieldName = "vlliquido"
        Me.colvlliquido.Name = "colvlliquido"
        Me.colvlliquido.DisplayFormat.FormatString = "n2"
        Me.colvlliquido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlliquido.OptionsColumn.AllowEdit = False
        Me.colvlliquido.Visible = True
        Me.colvlliquido.VisibleIndex = 3
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnparcela, Me.coldtvencimento, Me.colvlbruto, Me.colvlliquido})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.GridControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(560, 180)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Parcelas Administradora"
        '
        'colnparcela2
        '
        Me.colnparcela2.Caption = "Parcela"
        Me.colnparcela2.FieldName = "nparcela"
        Me.colnparcela2.Name = "colnparcela2"
        Me.colnparcela2.OptionsColumn.AllowEdit = False
        Me.colnparcela2.Visible = True
        Me.colnparcela2.VisibleIndex = 0
        '
        'colvencimento
        '
        Me.colvencimento.Caption = "Vencimento"
        Me.colvencimento.FieldName = "vencimento"
        Me.colvencimento.Name = "colvencimento"
        Me.colvencimento.DisplayFormat.FormatString = "d"
        Me.colvencimento.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colvencimento.OptionsColumn.AllowEdit = False
        Me.colvencimento.Visible = True
        Me.colvencimento.VisibleIndex = 1
        '
        'colvalorbruto
        '
        Me.colvalorbruto.Caption = "Valor Bruto"
        Me.colvalorbruto.FieldName = "valorbruto"
        Me.colvalorbruto.Name = "colvalorbruto"
        Me.colvalorbruto.DisplayFormat.FormatString = "n2"
        Me.colvalorbruto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalorbruto.OptionsColumn.AllowEdit = False
        Me.colvalorbruto.Visible = True
        Me.colvalorbruto.VisibleIndex = 2
        '
        'colvalorliquido
        '
        Me.colvalorliquido.Caption = "Valor Líquido"
        Me.colvalorliquido.FieldName = "valorliquido"
        Me.colvalorliquido.Name = "colvalorliquido"
        Me.colvalorliquido.DisplayFormat.FormatString = "n2"
        Me.colvalorliquido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalorliquido.OptionsColumn.AllowEdit = False
        Me.colvalorliquido.Visible = True
        Me.colvalorliquido.VisibleIndex = 3
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnparcela2, Me.colvencimento, Me.colvalorbruto, Me.colvalorliquido})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.GridControl2)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(560, 180)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "Parcelas LordaNor"
        '
        'cmdCancela
        '
        Me.cmdCancela.Location = New System.Drawing.Point(420, 8)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(120, 34)
        Me.cmdCancela.Text = "Cancelar"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Location = New System.Drawing.Point(290, 8)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(120, 34)
        Me.cmdConfirma.Text = "Conciliar"
        '
        'PanelControl2
        '
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(560, 50)
        Me.PanelControl2.TabIndex = 3
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        '
        'frmCO_VerParcela
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 470)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCO_VerParcela"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Parcelas"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblForma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colnparcela As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtvencimento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlbruto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlliquido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colnparcela2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvencimento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalorbruto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalorliquido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
End Class
