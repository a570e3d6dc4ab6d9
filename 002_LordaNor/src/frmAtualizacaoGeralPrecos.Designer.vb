<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAtualizacaoGeralPrecos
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
        Me.navMarcaCategoria = New DevExpress.XtraNavBar.NavBarItem()
        Me.navModelo = New DevExpress.XtraNavBar.NavBarItem()
        Me.navDesconto = New DevExpress.XtraNavBar.NavBarItem()
        Me.navUnico = New DevExpress.XtraNavBar.NavBarItem()
        Me.navAplicar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navLimpar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcor_aux = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecocusto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecovenda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpreconovo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmarkupnovo = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navMarcaCategoria, Me.navModelo, Me.navDesconto, Me.navUnico, Me.navAplicar, Me.navLimpar, Me.navSair})
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 125
        Me.NavBarControl1.Size = New System.Drawing.Size(125, 500)
        Me.NavBarControl1.TabIndex = 1
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Home"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navMarcaCategoria), New DevExpress.XtraNavBar.NavBarItemLink(Me.navModelo), New DevExpress.XtraNavBar.NavBarItemLink(Me.navDesconto), New DevExpress.XtraNavBar.NavBarItemLink(Me.navUnico), New DevExpress.XtraNavBar.NavBarItemLink(Me.navAplicar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navLimpar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navMarcaCategoria
        '
        Me.navMarcaCategoria.Caption = "Incluir Marca/Categoria"
        Me.navMarcaCategoria.Name = "navMarcaCategoria"
        '
        'navModelo
        '
        Me.navModelo.Caption = "Incluir Modelo"
        Me.navModelo.Name = "navModelo"
        '
        'navDesconto
        '
        Me.navDesconto.Caption = "Definir Regras"
        Me.navDesconto.Name = "navDesconto"
        '
        'navUnico
        '
        Me.navUnico.Caption = "Preço Único"
        Me.navUnico.Name = "navUnico"
        '
        'navAplicar
        '
        Me.navAplicar.Caption = "Aplicar nas Lojas"
        Me.navAplicar.Name = "navAplicar"
        '
        'navLimpar
        '
        Me.navLimpar.Caption = "Limpar Lista"
        Me.navLimpar.Name = "navLimpar"
        '
        'navSair
        '
        Me.navSair.Caption = "Sair"
        Me.navSair.Name = "navSair"
        '
        'coldescricao
        '
        Me.coldescricao.Caption = "Modelo"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 0
        Me.coldescricao.OptionsColumn.AllowEdit = False
        '
        'colcor_aux
        '
        Me.colcor_aux.Caption = "Cor"
        Me.colcor_aux.FieldName = "cor_aux"
        Me.colcor_aux.Name = "colcor_aux"
        Me.colcor_aux.Visible = True
        Me.colcor_aux.VisibleIndex = 1
        Me.colcor_aux.OptionsColumn.AllowEdit = False
        '
        'colprecocusto
        '
        Me.colprecocusto.Caption = "Custo"
        Me.colprecocusto.FieldName = "precocusto"
        Me.colprecocusto.Name = "colprecocusto"
        Me.colprecocusto.Visible = True
        Me.colprecocusto.VisibleIndex = 2
        Me.colprecocusto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecocusto.DisplayFormat.FormatString = "n2"
        Me.colprecocusto.OptionsColumn.AllowEdit = False
        '
        'colprecovenda
        '
        Me.colprecovenda.Caption = "Preço Atual"
        Me.colprecovenda.FieldName = "precovenda"
        Me.colprecovenda.Name = "colprecovenda"
        Me.colprecovenda.Visible = True
        Me.colprecovenda.VisibleIndex = 3
        Me.colprecovenda.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecovenda.DisplayFormat.FormatString = "n2"
        Me.colprecovenda.OptionsColumn.AllowEdit = False
        '
        'colpreconovo
        '
        Me.colpreconovo.Caption = "Preço Novo"
        Me.colpreconovo.FieldName = "preconovo"
        Me.colpreconovo.Name = "colpreconovo"
        Me.colpreconovo.Visible = True
        Me.colpreconovo.VisibleIndex = 4
        Me.colpreconovo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpreconovo.DisplayFormat.FormatString = "n2"
        '
        'colmarkupnovo
        '
        Me.colmarkupnovo.Caption = "Markup Novo"
        Me.colmarkupnovo.FieldName = "markupnovo"
        Me.colmarkupnovo.Name = "colmarkupnovo"
        Me.colmarkupnovo.Visible = True
        Me.colmarkupnovo.VisibleIndex = 5
        Me.colmarkupnovo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colmarkupnovo.DisplayFormat.FormatString = "n2"
        Me.colmarkupnovo.OptionsColumn.AllowEdit = False
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(820, 250)
        Me.GridControl1.TabIndex = 10
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescricao, Me.colcor_aux, Me.colprecocusto, Me.colprecovenda, Me.colpreconovo, Me.colmarkupnovo})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        '
        'frmAtualizacaoGeralPrecos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(945, 500)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.Name = "frmAtualizacaoGeralPrecos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Atualização Geral de Preços"
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navMarcaCategoria As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navModelo As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navDesconto As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navUnico As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navAplicar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navLimpar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcor_aux As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecocusto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecovenda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpreconovo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmarkupnovo As DevExpress.XtraGrid.Columns.GridColumn
End Class
