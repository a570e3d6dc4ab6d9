<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCadastroGrade
	Inherits DevExpress.XtraEditors.XtraForm

	'Descartar substituições de formulário para limpar a lista de componentes.
	<System.Diagnostics.DebuggerNonUserCode()>
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Exigido pelo Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
	'Pode ser modificado usando o Windows Form Designer.  
	'Não o modifique usando o editor de códigos.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadastroGrade))
		Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
		Me.GradeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.DsProduto = New LordaNor.dsProduto()
		Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colnome = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
		Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
		Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
		Me.navIncluir = New DevExpress.XtraNavBar.NavBarItem()
		Me.navAlterar = New DevExpress.XtraNavBar.NavBarItem()
		Me.navExcluir = New DevExpress.XtraNavBar.NavBarItem()
		Me.navTamanhos = New DevExpress.XtraNavBar.NavBarItem()
		Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
		CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GradeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DsProduto, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.PanelControl1.SuspendLayout()
		CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'GridControl1
		'
		Me.GridControl1.DataSource = Me.GradeBindingSource
		Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.GridControl1.Location = New System.Drawing.Point(125, 0)
		Me.GridControl1.MainView = Me.GridView1
		Me.GridControl1.Name = "GridControl1"
		Me.GridControl1.Size = New System.Drawing.Size(384, 562)
		Me.GridControl1.TabIndex = 16
		Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
		'
		'GradeBindingSource
		'
		Me.GradeBindingSource.DataMember = "grade"
		Me.GradeBindingSource.DataSource = Me.DsProduto
		'
		'DsProduto
		'
		Me.DsProduto.DataSetName = "dsProduto"
		Me.DsProduto.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'GridView1
		'
		Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescricao, Me.colnome})
		Me.GridView1.GridControl = Me.GridControl1
		Me.GridView1.Name = "GridView1"
		Me.GridView1.OptionsDetail.EnableMasterViewMode = False
		Me.GridView1.OptionsView.ShowDetailButtons = False
		Me.GridView1.OptionsView.ShowGroupPanel = False
		'
		'coldescricao
		'
		Me.coldescricao.Caption = "Tamanhos"
		Me.coldescricao.FieldName = "descricao"
		Me.coldescricao.Name = "coldescricao"
		Me.coldescricao.OptionsColumn.AllowEdit = False
		Me.coldescricao.OptionsColumn.AllowFocus = False
		Me.coldescricao.Visible = True
		Me.coldescricao.VisibleIndex = 0
		'
		'colnome
		'
		Me.colnome.Caption = "Nome"
		Me.colnome.FieldName = "nome"
		Me.colnome.Name = "colnome"
		Me.colnome.OptionsColumn.AllowEdit = False
		Me.colnome.OptionsColumn.AllowFocus = False
		Me.colnome.Visible = True
		Me.colnome.VisibleIndex = 1
		'
		'PanelControl1
		'
		Me.PanelControl1.Controls.Add(Me.NavBarControl1)
		Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
		Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
		Me.PanelControl1.Name = "PanelControl1"
		Me.PanelControl1.Size = New System.Drawing.Size(125, 562)
		Me.PanelControl1.TabIndex = 17
		'
		'NavBarControl1
		'
		Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
		Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
		Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navIncluir, Me.navAlterar, Me.navExcluir, Me.navSair, Me.navTamanhos})
		Me.NavBarControl1.Location = New System.Drawing.Point(2, 2)
		Me.NavBarControl1.Name = "NavBarControl1"
		Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
		Me.NavBarControl1.Size = New System.Drawing.Size(121, 558)
		Me.NavBarControl1.TabIndex = 15
		Me.NavBarControl1.Text = "NavBarControl1"
		Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
		'
		'NavBarGroup1
		'
		Me.NavBarGroup1.Caption = "Home"
		Me.NavBarGroup1.Expanded = True
		Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navIncluir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navAlterar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navExcluir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navTamanhos), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
		Me.NavBarGroup1.Name = "NavBarGroup1"
		'
		'navIncluir
		'
		Me.navIncluir.Appearance.Options.UseTextOptions = True
		Me.navIncluir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
		Me.navIncluir.Caption = "Incluir"
		Me.navIncluir.ImageOptions.SvgImage = CType(resources.GetObject("navIncluir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.navIncluir.Name = "navIncluir"
		'
		'navAlterar
		'
		Me.navAlterar.Appearance.Options.UseTextOptions = True
		Me.navAlterar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
		Me.navAlterar.Caption = "Alterar"
		Me.navAlterar.ImageOptions.SvgImage = CType(resources.GetObject("navAlterar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.navAlterar.Name = "navAlterar"
		'
		'navExcluir
		'
		Me.navExcluir.Appearance.Options.UseTextOptions = True
		Me.navExcluir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
		Me.navExcluir.Caption = "Excluir"
		Me.navExcluir.ImageOptions.SvgImage = CType(resources.GetObject("navExcluir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.navExcluir.Name = "navExcluir"
		'
		'navTamanhos
		'
		Me.navTamanhos.Appearance.Options.UseTextOptions = True
		Me.navTamanhos.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
		Me.navTamanhos.Caption = "Tamanhos"
		Me.navTamanhos.ImageOptions.SvgImage = CType(resources.GetObject("navTamanhos.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.navTamanhos.Name = "navTamanhos"
		'
		'navSair
		'
		Me.navSair.Appearance.Options.UseTextOptions = True
		Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
		Me.navSair.Caption = "Sair"
		Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.navSair.Name = "navSair"
		'
		'frmCadastroGrade
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(509, 562)
		Me.Controls.Add(Me.GridControl1)
		Me.Controls.Add(Me.PanelControl1)
		Me.IconOptions.ShowIcon = False
		Me.Name = "frmCadastroGrade"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Cadastro de Grades"
		CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GradeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DsProduto, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.PanelControl1.ResumeLayout(False)
		CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
	Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
	Friend WithEvents DsProduto As LordaNor.dsProduto
	Friend WithEvents GradeBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colnome As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
	Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
	Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
	Friend WithEvents navIncluir As DevExpress.XtraNavBar.NavBarItem
	Friend WithEvents navAlterar As DevExpress.XtraNavBar.NavBarItem
	Friend WithEvents navExcluir As DevExpress.XtraNavBar.NavBarItem
	Friend WithEvents navTamanhos As DevExpress.XtraNavBar.NavBarItem
	Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
End Class
