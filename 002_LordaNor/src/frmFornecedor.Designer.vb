<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFornecedor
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
        Me.navSelecionar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navIncluir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navAlterar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navMarcas = New DevExpress.XtraNavBar.NavBarItem()
        Me.navEnderecos = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfantasia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colrazao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcontato = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSelecionar, Me.navIncluir, Me.navAlterar, Me.navMarcas, Me.navEnderecos, Me.navImprimir, Me.navSair})
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 125
        Me.NavBarControl1.Size = New System.Drawing.Size(125, 460)
        Me.NavBarControl1.TabIndex = 1
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Home"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navSelecionar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navIncluir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navAlterar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navMarcas), New DevExpress.XtraNavBar.NavBarItemLink(Me.navEnderecos), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navSelecionar
        '
        Me.navSelecionar.Caption = "Selecionar"
        Me.navSelecionar.Name = "navSelecionar"
        '
        'navIncluir
        '
        Me.navIncluir.Caption = "Incluir"
        Me.navIncluir.Name = "navIncluir"
        '
        'navAlterar
        '
        Me.navAlterar.Caption = "Alterar"
        Me.navAlterar.Name = "navAlterar"
        '
        'navMarcas
        '
        Me.navMarcas.Caption = "Marcas"
        Me.navMarcas.Name = "navMarcas"
        '
        'navEnderecos
        '
        Me.navEnderecos.Caption = "Excluir Endereço"
        Me.navEnderecos.Name = "navEnderecos"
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
        'colcodigo
        '
        Me.colcodigo.Caption = "Código"
        Me.colcodigo.FieldName = "codigo"
        Me.colcodigo.Name = "colcodigo"
        Me.colcodigo.Visible = True
        Me.colcodigo.VisibleIndex = 0
        Me.colcodigo.OptionsColumn.AllowEdit = False
        '
        'colfantasia
        '
        Me.colfantasia.Caption = "Fantasia"
        Me.colfantasia.FieldName = "fantasia"
        Me.colfantasia.Name = "colfantasia"
        Me.colfantasia.Visible = True
        Me.colfantasia.VisibleIndex = 1
        Me.colfantasia.OptionsColumn.AllowEdit = False
        '
        'colrazao
        '
        Me.colrazao.Caption = "Razão Social"
        Me.colrazao.FieldName = "razao"
        Me.colrazao.Name = "colrazao"
        Me.colrazao.Visible = True
        Me.colrazao.VisibleIndex = 2
        Me.colrazao.OptionsColumn.AllowEdit = False
        '
        'colcontato
        '
        Me.colcontato.Caption = "Contato"
        Me.colcontato.FieldName = "contato"
        Me.colcontato.Name = "colcontato"
        Me.colcontato.Visible = True
        Me.colcontato.VisibleIndex = 3
        Me.colcontato.OptionsColumn.AllowEdit = False
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(620, 250)
        Me.GridControl1.TabIndex = 10
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcodigo, Me.colfantasia, Me.colrazao, Me.colcontato})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        '
        'frmFornecedor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(745, 460)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.Name = "frmFornecedor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fornecedores"
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navSelecionar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navIncluir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navAlterar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navMarcas As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navEnderecos As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfantasia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colrazao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcontato As DevExpress.XtraGrid.Columns.GridColumn
End Class
