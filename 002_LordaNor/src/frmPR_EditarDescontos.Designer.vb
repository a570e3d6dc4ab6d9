<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPR_EditarDescontos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPR_EditarDescontos))
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navSalvar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navIncluir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navEditar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navExcluir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSubir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navDescer = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.PritensBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsBancas = New LordaNor.dsBancas()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcod_marca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.MarcaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsProduto = New LordaNor.dsProduto()
        Me.colcod_categoria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.CategoriaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.coldesconto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colordem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.EscolhelojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colmarcar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.LojaresumoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.fraMarca = New DevExpress.XtraEditors.PanelControl()
        Me.cmdDesmarca = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdMarca = New DevExpress.XtraEditors.SimpleButton()
        Me.optLoja = New DevExpress.XtraEditors.RadioGroup()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PritensBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBancas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarcaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsProduto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoriaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EscolhelojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LojaresumoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraMarca, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraMarca.SuspendLayout()
        CType(Me.optLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navSalvar, Me.navEditar, Me.navExcluir, Me.navSubir, Me.navIncluir, Me.navDescer, Me.navImprimir})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 661)
        Me.NavBarControl1.TabIndex = 8
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Options.UseTextOptions = True
        Me.NavBarGroup1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.NavBarGroup1.Caption = "Home"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navSalvar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navIncluir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navEditar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navExcluir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSubir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navDescer), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navSalvar
        '
        Me.navSalvar.Appearance.Options.UseTextOptions = True
        Me.navSalvar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSalvar.Caption = "Salvar"
        Me.navSalvar.ImageOptions.SvgImage = CType(resources.GetObject("navSalvar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSalvar.Name = "navSalvar"
        '
        'navIncluir
        '
        Me.navIncluir.Appearance.Options.UseTextOptions = True
        Me.navIncluir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navIncluir.Caption = "Incluir"
        Me.navIncluir.ImageOptions.SvgImage = CType(resources.GetObject("navIncluir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navIncluir.Name = "navIncluir"
        '
        'navEditar
        '
        Me.navEditar.Appearance.Options.UseTextOptions = True
        Me.navEditar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navEditar.Caption = "Editar"
        Me.navEditar.ImageOptions.SvgImage = CType(resources.GetObject("navEditar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navEditar.Name = "navEditar"
        '
        'navExcluir
        '
        Me.navExcluir.Appearance.Options.UseTextOptions = True
        Me.navExcluir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navExcluir.Caption = "Excluir"
        Me.navExcluir.ImageOptions.SvgImage = CType(resources.GetObject("navExcluir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navExcluir.Name = "navExcluir"
        '
        'navSubir
        '
        Me.navSubir.Appearance.Options.UseTextOptions = True
        Me.navSubir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSubir.Caption = "Subir Ordem"
        Me.navSubir.ImageOptions.SvgImage = CType(resources.GetObject("navSubir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSubir.Name = "navSubir"
        '
        'navDescer
        '
        Me.navDescer.Appearance.Options.UseTextOptions = True
        Me.navDescer.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navDescer.Caption = "Descer Ordem"
        Me.navDescer.ImageOptions.SvgImage = CType(resources.GetObject("navDescer.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navDescer.Name = "navDescer"
        '
        'navImprimir
        '
        Me.navImprimir.Appearance.Options.UseTextOptions = True
        Me.navImprimir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navImprimir.Caption = "Imprimir Exportar"
        Me.navImprimir.ImageOptions.SvgImage = CType(resources.GetObject("navImprimir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimir.Name = "navImprimir"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.PritensBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(121, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2})
        Me.GridControl1.Size = New System.Drawing.Size(628, 661)
        Me.GridControl1.TabIndex = 16
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'PritensBindingSource
        '
        Me.PritensBindingSource.DataMember = "pr_itens"
        Me.PritensBindingSource.DataSource = Me.DsBancas
        '
        'DsBancas
        '
        Me.DsBancas.DataSetName = "dsBancas"
        Me.DsBancas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcod_marca, Me.colcod_categoria, Me.coldesconto, Me.colordem})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsFilter.AllowColumnMRUFilterList = False
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 30
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colordem, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colcod_marca
        '
        Me.colcod_marca.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_marca.AppearanceCell.Options.UseFont = True
        Me.colcod_marca.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_marca.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_marca.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_marca.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_marca.AppearanceHeader.Options.UseFont = True
        Me.colcod_marca.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_marca.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_marca.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_marca.Caption = "Marca"
        Me.colcod_marca.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcod_marca.FieldName = "cod_marca"
        Me.colcod_marca.Name = "colcod_marca"
        Me.colcod_marca.OptionsColumn.AllowEdit = False
        Me.colcod_marca.OptionsColumn.AllowFocus = False
        Me.colcod_marca.OptionsFilter.AllowAutoFilter = False
        Me.colcod_marca.OptionsFilter.AllowFilter = False
        Me.colcod_marca.Visible = True
        Me.colcod_marca.VisibleIndex = 0
        Me.colcod_marca.Width = 118
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo", "Marca", 54, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "descricao", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("cnpj", "cnpj", 30, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.MarcaBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.DropDownRows = 15
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = "Qualquer"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'MarcaBindingSource
        '
        Me.MarcaBindingSource.DataMember = "marca"
        Me.MarcaBindingSource.DataSource = Me.DsProduto
        '
        'DsProduto
        '
        Me.DsProduto.DataSetName = "dsProduto"
        Me.DsProduto.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colcod_categoria
        '
        Me.colcod_categoria.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_categoria.AppearanceCell.Options.UseFont = True
        Me.colcod_categoria.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_categoria.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_categoria.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_categoria.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_categoria.AppearanceHeader.Options.UseFont = True
        Me.colcod_categoria.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_categoria.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_categoria.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_categoria.Caption = "Categoria"
        Me.colcod_categoria.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colcod_categoria.FieldName = "cod_categoria"
        Me.colcod_categoria.Name = "colcod_categoria"
        Me.colcod_categoria.OptionsColumn.AllowEdit = False
        Me.colcod_categoria.OptionsColumn.AllowFocus = False
        Me.colcod_categoria.OptionsFilter.AllowAutoFilter = False
        Me.colcod_categoria.OptionsFilter.AllowFilter = False
        Me.colcod_categoria.Visible = True
        Me.colcod_categoria.VisibleIndex = 1
        Me.colcod_categoria.Width = 116
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Categoria", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.CategoriaBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit2.DropDownRows = 15
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.NullText = "Qualquer"
        Me.RepositoryItemLookUpEdit2.ValueMember = "codigo"
        '
        'CategoriaBindingSource
        '
        Me.CategoriaBindingSource.DataMember = "categoria"
        Me.CategoriaBindingSource.DataSource = Me.DsProduto
        '
        'coldesconto
        '
        Me.coldesconto.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldesconto.AppearanceCell.Options.UseFont = True
        Me.coldesconto.AppearanceCell.Options.UseTextOptions = True
        Me.coldesconto.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldesconto.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldesconto.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldesconto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldesconto.AppearanceHeader.Options.UseFont = True
        Me.coldesconto.AppearanceHeader.Options.UseTextOptions = True
        Me.coldesconto.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldesconto.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldesconto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldesconto.Caption = "% de Desconto"
        Me.coldesconto.DisplayFormat.FormatString = "n2"
        Me.coldesconto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coldesconto.FieldName = "desconto"
        Me.coldesconto.Name = "coldesconto"
        Me.coldesconto.OptionsColumn.AllowEdit = False
        Me.coldesconto.OptionsColumn.AllowFocus = False
        Me.coldesconto.OptionsFilter.AllowAutoFilter = False
        Me.coldesconto.OptionsFilter.AllowFilter = False
        Me.coldesconto.OptionsFilter.FilterBySortField = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldesconto.Visible = True
        Me.coldesconto.VisibleIndex = 2
        '
        'colordem
        '
        Me.colordem.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colordem.AppearanceCell.Options.UseFont = True
        Me.colordem.AppearanceCell.Options.UseTextOptions = True
        Me.colordem.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colordem.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colordem.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colordem.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colordem.AppearanceHeader.Options.UseFont = True
        Me.colordem.AppearanceHeader.Options.UseTextOptions = True
        Me.colordem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colordem.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colordem.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colordem.Caption = "Ordem"
        Me.colordem.FieldName = "ordem"
        Me.colordem.Name = "colordem"
        Me.colordem.OptionsColumn.AllowEdit = False
        Me.colordem.OptionsColumn.AllowFocus = False
        Me.colordem.OptionsFilter.AllowAutoFilter = False
        Me.colordem.OptionsFilter.AllowFilter = False
        Me.colordem.Visible = True
        Me.colordem.VisibleIndex = 3
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.GridControl2)
        Me.GroupControl1.Controls.Add(Me.fraMarca)
        Me.GroupControl1.Controls.Add(Me.optLoja)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl1.Location = New System.Drawing.Point(749, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(235, 661)
        Me.GroupControl1.TabIndex = 17
        Me.GroupControl1.Text = "Lojas Participantes"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.EscolhelojaBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(2, 59)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit3})
        Me.GridControl2.Size = New System.Drawing.Size(231, 546)
        Me.GridControl2.TabIndex = 21
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'EscolhelojaBindingSource
        '
        Me.EscolhelojaBindingSource.DataMember = "escolhe_loja"
        Me.EscolhelojaBindingSource.DataSource = Me.DsBancas
        '
        'GridView2
        '
        Me.GridView2.ColumnPanelRowHeight = 30
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colmarcar, Me.colcodigo})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 25
        '
        'colmarcar
        '
        Me.colmarcar.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmarcar.AppearanceCell.Options.UseFont = True
        Me.colmarcar.AppearanceCell.Options.UseTextOptions = True
        Me.colmarcar.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmarcar.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmarcar.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmarcar.AppearanceHeader.Options.UseFont = True
        Me.colmarcar.AppearanceHeader.Options.UseTextOptions = True
        Me.colmarcar.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmarcar.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmarcar.Caption = "OK"
        Me.colmarcar.FieldName = "marcar"
        Me.colmarcar.Name = "colmarcar"
        Me.colmarcar.Visible = True
        Me.colmarcar.VisibleIndex = 0
        Me.colmarcar.Width = 42
        '
        'colcodigo
        '
        Me.colcodigo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodigo.AppearanceCell.Options.UseFont = True
        Me.colcodigo.AppearanceCell.Options.UseTextOptions = True
        Me.colcodigo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodigo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodigo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodigo.AppearanceHeader.Options.UseFont = True
        Me.colcodigo.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodigo.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodigo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodigo.Caption = "Loja"
        Me.colcodigo.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.colcodigo.FieldName = "codigo"
        Me.colcodigo.Name = "colcodigo"
        Me.colcodigo.OptionsColumn.AllowEdit = False
        Me.colcodigo.OptionsColumn.AllowFocus = False
        Me.colcodigo.Visible = True
        Me.colcodigo.VisibleIndex = 1
        Me.colcodigo.Width = 173
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fantasia", "Loja")})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.LojaresumoBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "fantasia"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.ValueMember = "codigo"
        '
        'LojaresumoBindingSource
        '
        Me.LojaresumoBindingSource.DataMember = "loja_resumo"
        Me.LojaresumoBindingSource.DataSource = Me.DsCadastros
        '
        'DsCadastros
        '
        Me.DsCadastros.DataSetName = "dsCadastros"
        Me.DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'fraMarca
        '
        Me.fraMarca.Controls.Add(Me.cmdDesmarca)
        Me.fraMarca.Controls.Add(Me.cmdMarca)
        Me.fraMarca.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fraMarca.Location = New System.Drawing.Point(2, 605)
        Me.fraMarca.Name = "fraMarca"
        Me.fraMarca.Size = New System.Drawing.Size(231, 54)
        Me.fraMarca.TabIndex = 22
        '
        'cmdDesmarca
        '
        Me.cmdDesmarca.Appearance.Options.UseTextOptions = True
        Me.cmdDesmarca.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdDesmarca.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdDesmarca.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdDesmarca.Location = New System.Drawing.Point(164, 2)
        Me.cmdDesmarca.Name = "cmdDesmarca"
        Me.cmdDesmarca.Size = New System.Drawing.Size(65, 50)
        Me.cmdDesmarca.TabIndex = 2
        Me.cmdDesmarca.Text = "Desmarca Todas"
        '
        'cmdMarca
        '
        Me.cmdMarca.Appearance.Options.UseTextOptions = True
        Me.cmdMarca.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdMarca.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdMarca.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdMarca.Location = New System.Drawing.Point(2, 2)
        Me.cmdMarca.Name = "cmdMarca"
        Me.cmdMarca.Size = New System.Drawing.Size(65, 50)
        Me.cmdMarca.TabIndex = 1
        Me.cmdMarca.Text = "Marca Todas"
        '
        'optLoja
        '
        Me.optLoja.Dock = System.Windows.Forms.DockStyle.Top
        Me.optLoja.Location = New System.Drawing.Point(2, 22)
        Me.optLoja.Name = "optLoja"
        Me.optLoja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLoja.Properties.Appearance.Options.UseFont = True
        Me.optLoja.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("T", "Todas"), New DevExpress.XtraEditors.Controls.RadioGroupItem("E", "Escolher")})
        Me.optLoja.Size = New System.Drawing.Size(231, 37)
        Me.optLoja.TabIndex = 20
        '
        'frmPR_EditarDescontos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmPR_EditarDescontos"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Descontos"
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PritensBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBancas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarcaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsProduto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoriaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EscolhelojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LojaresumoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraMarca, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraMarca.ResumeLayout(False)
        CType(Me.optLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navSalvar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navIncluir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navEditar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navExcluir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSubir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optLoja As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents EscolhelojaBindingSource As BindingSource
    Friend WithEvents DsBancas As dsBancas
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colmarcar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents LojaresumoBindingSource As BindingSource
    Friend WithEvents DsCadastros As dsCadastros
    Friend WithEvents PritensBindingSource As BindingSource
    Friend WithEvents colcod_marca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_categoria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldesconto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colordem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents MarcaBindingSource As BindingSource
    Friend WithEvents DsProduto As dsProduto
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents CategoriaBindingSource As BindingSource
    Friend WithEvents navDescer As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents fraMarca As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdDesmarca As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdMarca As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
End Class
