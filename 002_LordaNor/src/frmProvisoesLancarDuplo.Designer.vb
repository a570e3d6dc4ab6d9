<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProvisoesLancarDuplo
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
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navParcelar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSalvar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lbltxtObs = New DevExpress.XtraEditors.LabelControl()
        Me.txtObs = New DevExpress.XtraEditors.TextEdit()
        Me.lblCalcEdit3 = New DevExpress.XtraEditors.LabelControl()
        Me.CalcEdit3 = New DevExpress.XtraEditors.CalcEdit()
        Me.lblCentroCusto = New DevExpress.XtraEditors.LabelControl()
        Me.lookCentroCusto = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblSubgrupo = New DevExpress.XtraEditors.LabelControl()
        Me.lookSubgrupo = New DevExpress.XtraEditors.LookUpEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colnparcela = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtvencimento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvloriginal = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navParcelar, Me.navSalvar, Me.navSair})
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 125
        Me.NavBarControl1.Size = New System.Drawing.Size(125, 440)
        Me.NavBarControl1.TabIndex = 1
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Home"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navParcelar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSalvar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navParcelar
        '
        Me.navParcelar.Caption = "Parcelar"
        Me.navParcelar.Name = "navParcelar"
        '
        'navSalvar
        '
        Me.navSalvar.Caption = "Salvar"
        Me.navSalvar.Name = "navSalvar"
        '
        'navSair
        '
        Me.navSair.Caption = "Sair"
        Me.navSair.Name = "navSair"
        '
        'lbltxtObs
        '
        Me.lbltxtObs.Location = New System.Drawing.Point(12, 15)
        Me.lbltxtObs.Name = "lbltxtObs"
        Me.lbltxtObs.Text = "Observação"
        '
        'txtObs
        '
        Me.txtObs.Location = New System.Drawing.Point(150, 12)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Size = New System.Drawing.Size(466, 22)
        Me.txtObs.TabIndex = 1
        Me.txtObs.Properties.ReadOnly = True
        '
        'lblCalcEdit3
        '
        Me.lblCalcEdit3.Location = New System.Drawing.Point(12, 47)
        Me.lblCalcEdit3.Name = "lblCalcEdit3"
        Me.lblCalcEdit3.Text = "Valor"
        '
        'CalcEdit3
        '
        Me.CalcEdit3.Location = New System.Drawing.Point(150, 44)
        Me.CalcEdit3.Name = "CalcEdit3"
        Me.CalcEdit3.Size = New System.Drawing.Size(150, 22)
        Me.CalcEdit3.TabIndex = 2
        Me.CalcEdit3.Properties.DisplayFormat.FormatString = "n2"
        Me.CalcEdit3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'lblCentroCusto
        '
        Me.lblCentroCusto.Location = New System.Drawing.Point(12, 79)
        Me.lblCentroCusto.Name = "lblCentroCusto"
        Me.lblCentroCusto.Text = "Centro de Custo"
        '
        'lookCentroCusto
        '
        Me.lookCentroCusto.Location = New System.Drawing.Point(150, 76)
        Me.lookCentroCusto.Name = "lookCentroCusto"
        Me.lookCentroCusto.Size = New System.Drawing.Size(300, 22)
        Me.lookCentroCusto.TabIndex = 3
        Me.lookCentroCusto.Properties.DisplayMember = "descricao"
        Me.lookCentroCusto.Properties.ValueMember = "codigo"
        '
        'lblSubgrupo
        '
        Me.lblSubgrupo.Location = New System.Drawing.Point(12, 111)
        Me.lblSubgrupo.Name = "lblSubgrupo"
        Me.lblSubgrupo.Text = "Subgrupo"
        '
        'lookSubgrupo
        '
        Me.lookSubgrupo.Location = New System.Drawing.Point(150, 108)
        Me.lookSubgrupo.Name = "lookSubgrupo"
        Me.lookSubgrupo.Size = New System.Drawing.Size(300, 22)
        Me.lookSubgrupo.TabIndex = 4
        Me.lookSubgrupo.Properties.DisplayMember = "descricao"
        Me.lookSubgrupo.Properties.ValueMember = "codigo"
        '
        'PanelControl1
        '
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(640, 144)
        Me.PanelControl1.TabIndex = 2
        '
        'colnparcela
        '
        Me.colnparcela.Caption = "Parcela"
        Me.colnparcela.FieldName = "nparcela"
        Me.colnparcela.Name = "colnparcela"
        Me.colnparcela.Visible = True
        Me.colnparcela.VisibleIndex = 0
        Me.colnparcela.OptionsColumn.AllowEdit = False
        '
        'coldtvencimento
        '
        Me.coldtvencimento.Caption = "Vencimento"
        Me.coldtvencimento.FieldName = "dtvencimento"
        Me.coldtvencimento.Name = "coldtvencimento"
        Me.coldtvencimento.Visible = True
        Me.coldtvencimento.VisibleIndex = 1
        Me.coldtvencimento.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtvencimento.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.coldtvencimento.OptionsColumn.AllowEdit = False
        '
        'colvloriginal
        '
        Me.colvloriginal.Caption = "Valor"
        Me.colvloriginal.FieldName = "vloriginal"
        Me.colvloriginal.Name = "colvloriginal"
        Me.colvloriginal.Visible = True
        Me.colvloriginal.VisibleIndex = 2
        Me.colvloriginal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvloriginal.DisplayFormat.FormatString = "n2"
        Me.colvloriginal.OptionsColumn.AllowEdit = False
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(640, 250)
        Me.GridControl1.TabIndex = 10
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnparcela, Me.coldtvencimento, Me.colvloriginal})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.PanelControl1.Controls.Add(Me.lbltxtObs)
        Me.PanelControl1.Controls.Add(Me.txtObs)
        Me.PanelControl1.Controls.Add(Me.lblCalcEdit3)
        Me.PanelControl1.Controls.Add(Me.CalcEdit3)
        Me.PanelControl1.Controls.Add(Me.lblCentroCusto)
        Me.PanelControl1.Controls.Add(Me.lookCentroCusto)
        Me.PanelControl1.Controls.Add(Me.lblSubgrupo)
        Me.PanelControl1.Controls.Add(Me.lookSubgrupo)
        '
        'frmProvisoesLancarDuplo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(765, 440)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.Name = "frmProvisoesLancarDuplo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Provisão"
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navParcelar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSalvar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbltxtObs As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObs As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCalcEdit3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CalcEdit3 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblCentroCusto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lookCentroCusto As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblSubgrupo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lookSubgrupo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colnparcela As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtvencimento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvloriginal As DevExpress.XtraGrid.Columns.GridColumn
End Class
