<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListagemCaixaDetalhe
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
        Me.navVenda = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colpedido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colhrvenda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvendatipo_descricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlliquido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colvendatipo_descricao2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvendamovimento_descricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colobs = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlliquido2 = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navVenda, Me.navImprimir, Me.navSair})
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 125
        Me.NavBarControl1.Size = New System.Drawing.Size(125, 520)
        Me.NavBarControl1.TabIndex = 1
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Home"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navVenda), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navVenda
        '
        Me.navVenda.Caption = "Ver Lançamento"
        Me.navVenda.Name = "navVenda"
        '
        'navImprimir
        '
        Me.navImprimir.Caption = "Imprimir"
        Me.navImprimir.Name = "navImprimir"
        '
        'navSair
        '
        Me.navSair.Caption = "Sair"
        Me.navSair.Name = "navSair"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(724, 20)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = ""
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(12, 42)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(724, 20)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = ""
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(12, 72)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(724, 20)
        Me.LabelControl3.TabIndex = 3
        Me.LabelControl3.Text = ""
        '
        'PanelControl1
        '
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(760, 106)
        Me.PanelControl1.TabIndex = 2
        '
        'colpedido
        '
        Me.colpedido.Caption = "Pedido"
        Me.colpedido.FieldName = "pedido"
        Me.colpedido.Name = "colpedido"
        Me.colpedido.Visible = True
        Me.colpedido.VisibleIndex = 0
        Me.colpedido.OptionsColumn.AllowEdit = False
        '
        'colhrvenda
        '
        Me.colhrvenda.Caption = "Hora"
        Me.colhrvenda.FieldName = "hrvenda"
        Me.colhrvenda.Name = "colhrvenda"
        Me.colhrvenda.Visible = True
        Me.colhrvenda.VisibleIndex = 1
        Me.colhrvenda.OptionsColumn.AllowEdit = False
        '
        'colvendatipo_descricao
        '
        Me.colvendatipo_descricao.Caption = "Operação"
        Me.colvendatipo_descricao.FieldName = "vendatipo_descricao"
        Me.colvendatipo_descricao.Name = "colvendatipo_descricao"
        Me.colvendatipo_descricao.Visible = True
        Me.colvendatipo_descricao.VisibleIndex = 2
        Me.colvendatipo_descricao.OptionsColumn.AllowEdit = False
        '
        'colvlliquido
        '
        Me.colvlliquido.Caption = "Valor"
        Me.colvlliquido.FieldName = "vlliquido"
        Me.colvlliquido.Name = "colvlliquido"
        Me.colvlliquido.Visible = True
        Me.colvlliquido.VisibleIndex = 3
        Me.colvlliquido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlliquido.DisplayFormat.FormatString = "n2"
        Me.colvlliquido.OptionsColumn.AllowEdit = False
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(760, 250)
        Me.GridControl1.TabIndex = 10
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colpedido, Me.colhrvenda, Me.colvendatipo_descricao, Me.colvlliquido})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'colvendatipo_descricao2
        '
        Me.colvendatipo_descricao2.Caption = "Operação"
        Me.colvendatipo_descricao2.FieldName = "vendatipo_descricao"
        Me.colvendatipo_descricao2.Name = "colvendatipo_descricao2"
        Me.colvendatipo_descricao2.Visible = True
        Me.colvendatipo_descricao2.VisibleIndex = 0
        Me.colvendatipo_descricao2.OptionsColumn.AllowEdit = False
        '
        'colvendamovimento_descricao
        '
        Me.colvendamovimento_descricao.Caption = "Tipo"
        Me.colvendamovimento_descricao.FieldName = "vendamovimento_descricao"
        Me.colvendamovimento_descricao.Name = "colvendamovimento_descricao"
        Me.colvendamovimento_descricao.Visible = True
        Me.colvendamovimento_descricao.VisibleIndex = 1
        Me.colvendamovimento_descricao.OptionsColumn.AllowEdit = False
        '
        'colobs
        '
        Me.colobs.Caption = "Obs."
        Me.colobs.FieldName = "obs"
        Me.colobs.Name = "colobs"
        Me.colobs.Visible = True
        Me.colobs.VisibleIndex = 2
        Me.colobs.OptionsColumn.AllowEdit = False
        '
        'colvlliquido2
        '
        Me.colvlliquido2.Caption = "Valor"
        Me.colvlliquido2.FieldName = "vlliquido"
        Me.colvlliquido2.Name = "colvlliquido2"
        Me.colvlliquido2.Visible = True
        Me.colvlliquido2.VisibleIndex = 3
        Me.colvlliquido2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlliquido2.DisplayFormat.FormatString = "n2"
        Me.colvlliquido2.OptionsColumn.AllowEdit = False
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(760, 170)
        Me.GridControl2.TabIndex = 11
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colvendatipo_descricao2, Me.colvendamovimento_descricao, Me.colobs, Me.colvlliquido2})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        '
        'frmListagemCaixaDetalhe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(885, 520)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.Name = "frmListagemCaixaDetalhe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Caixa Detalhado"
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navVenda As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colpedido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colhrvenda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvendatipo_descricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlliquido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colvendatipo_descricao2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvendamovimento_descricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colobs As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlliquido2 As DevExpress.XtraGrid.Columns.GridColumn
End Class
