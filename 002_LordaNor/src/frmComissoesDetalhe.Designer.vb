<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComissoesDetalhe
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
        Me.navAlterar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navVenda = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldtvenda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfantasia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colestacao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpedido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlliquido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcomissao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltotal_comissao = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navAlterar, Me.navVenda, Me.navImprimir, Me.navSair})
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 125
        Me.NavBarControl1.Size = New System.Drawing.Size(125, 460)
        Me.NavBarControl1.TabIndex = 1
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Home"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navAlterar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navVenda), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navAlterar
        '
        Me.navAlterar.Caption = "Alterar Comissão"
        Me.navAlterar.Name = "navAlterar"
        '
        'navVenda
        '
        Me.navVenda.Caption = "Ver Venda"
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
        'coldtvenda
        '
        Me.coldtvenda.Caption = "Data"
        Me.coldtvenda.FieldName = "dtvenda"
        Me.coldtvenda.Name = "coldtvenda"
        Me.coldtvenda.Visible = True
        Me.coldtvenda.VisibleIndex = 0
        Me.coldtvenda.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtvenda.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.coldtvenda.OptionsColumn.AllowEdit = False
        '
        'colfantasia
        '
        Me.colfantasia.Caption = "Loja"
        Me.colfantasia.FieldName = "fantasia"
        Me.colfantasia.Name = "colfantasia"
        Me.colfantasia.Visible = True
        Me.colfantasia.VisibleIndex = 1
        Me.colfantasia.OptionsColumn.AllowEdit = False
        '
        'colestacao
        '
        Me.colestacao.Caption = "Estação"
        Me.colestacao.FieldName = "estacao"
        Me.colestacao.Name = "colestacao"
        Me.colestacao.Visible = True
        Me.colestacao.VisibleIndex = 2
        Me.colestacao.OptionsColumn.AllowEdit = False
        '
        'colpedido
        '
        Me.colpedido.Caption = "Pedido"
        Me.colpedido.FieldName = "pedido"
        Me.colpedido.Name = "colpedido"
        Me.colpedido.Visible = True
        Me.colpedido.VisibleIndex = 3
        Me.colpedido.OptionsColumn.AllowEdit = False
        '
        'colvlliquido
        '
        Me.colvlliquido.Caption = "Valor"
        Me.colvlliquido.FieldName = "vlliquido"
        Me.colvlliquido.Name = "colvlliquido"
        Me.colvlliquido.Visible = True
        Me.colvlliquido.VisibleIndex = 4
        Me.colvlliquido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlliquido.DisplayFormat.FormatString = "n2"
        Me.colvlliquido.OptionsColumn.AllowEdit = False
        '
        'colcomissao
        '
        Me.colcomissao.Caption = "% Comissão"
        Me.colcomissao.FieldName = "comissao"
        Me.colcomissao.Name = "colcomissao"
        Me.colcomissao.Visible = True
        Me.colcomissao.VisibleIndex = 5
        Me.colcomissao.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcomissao.DisplayFormat.FormatString = "n2"
        Me.colcomissao.OptionsColumn.AllowEdit = False
        '
        'coltotal_comissao
        '
        Me.coltotal_comissao.Caption = "Comissão"
        Me.coltotal_comissao.FieldName = "total_comissao"
        Me.coltotal_comissao.Name = "coltotal_comissao"
        Me.coltotal_comissao.Visible = True
        Me.coltotal_comissao.VisibleIndex = 6
        Me.coltotal_comissao.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coltotal_comissao.DisplayFormat.FormatString = "n2"
        Me.coltotal_comissao.OptionsColumn.AllowEdit = False
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(740, 250)
        Me.GridControl2.TabIndex = 10
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldtvenda, Me.colfantasia, Me.colestacao, Me.colpedido, Me.colvlliquido, Me.colcomissao, Me.coltotal_comissao})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowFooter = True
        '
        'frmComissoesDetalhe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(865, 460)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.NavBarControl1)
        Me.Name = "frmComissoesDetalhe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Comissões - Vendas do Vendedor"
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navAlterar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navVenda As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldtvenda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfantasia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colestacao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpedido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlliquido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcomissao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltotal_comissao As DevExpress.XtraGrid.Columns.GridColumn
End Class
