<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFuncListagemGeral
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigida pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFuncListagemGeral))
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navPrincipal = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navCarregar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navExportar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.fraLayout = New DevExpress.XtraEditors.GroupControl()
        Me.cmdExcluirLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSalvarLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.FunccadastroBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFuncionarios = New LordaNor.dsFuncionarios()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colnome = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_lojatrabalho = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.colcod_lojaregistro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_funcao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.FuncfuncaoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colcod_vendedor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.VendedorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colcod_horario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.FunchorarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colcod_status = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.FuncstatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colcod_sexo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.AsexoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClientes = New LordaNor.dsClientes()
        Me.colcod_ecivil = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit8 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.AecivilBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colcod_escolaridade = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.FuncescolaridadeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colsalario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnascimento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coladmissao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldemissao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmotivodemissao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcpf = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colrg_numero = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colrg_data = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcarteiratrabalho = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpis = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnomepai = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnomemae = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnaturalidade = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colobs = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcep = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltipologradouro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collogradouro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnumero = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcomplemento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcidade = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colestado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colemail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colbairro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtregistro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltituloeleitor = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarControl2.SuspendLayout()
        Me.NavBarGroupControlContainer1.SuspendLayout()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl17.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLayout.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FunccadastroBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFuncionarios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FuncfuncaoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendedorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FunchorarioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FuncstatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AsexoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AecivilBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FuncescolaridadeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBarControl2
        '
        Me.NavBarControl2.ActiveGroup = Me.NavBarGroup2
        Me.NavBarControl2.Appearance.Button.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.Button.Options.UseFont = True
        Me.NavBarControl2.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl2.Controls.Add(Me.NavBarGroupControlContainer1)
        Me.NavBarControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl2.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup2})
        Me.NavBarControl2.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl2.Name = "NavBarControl2"
        Me.NavBarControl2.NavigationPaneMaxVisibleGroups = 0
        Me.NavBarControl2.OptionsNavPane.ExpandedWidth = 124
        Me.NavBarControl2.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl2.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl2.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl2.ShowIcons = DevExpress.Utils.DefaultBoolean.[False]
        Me.NavBarControl2.Size = New System.Drawing.Size(124, 670)
        Me.NavBarControl2.TabIndex = 66
        Me.NavBarControl2.Text = "Opções"
        Me.NavBarControl2.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarGroup2.Appearance.Options.UseFont = True
        Me.NavBarGroup2.Caption = "Opções"
        Me.NavBarGroup2.ControlContainer = Me.NavBarGroupControlContainer1
        Me.NavBarGroup2.Expanded = True
        Me.NavBarGroup2.GroupClientHeight = 583
        Me.NavBarGroup2.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup2.Name = "NavBarGroup2"
        '
        'NavBarGroupControlContainer1
        '
        Me.NavBarGroupControlContainer1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.NavBarGroupControlContainer1.Appearance.Options.UseBackColor = True
        Me.NavBarGroupControlContainer1.Controls.Add(Me.PanelControl17)
        Me.NavBarGroupControlContainer1.Name = "NavBarGroupControlContainer1"
        Me.NavBarGroupControlContainer1.Size = New System.Drawing.Size(124, 637)
        Me.NavBarGroupControlContainer1.TabIndex = 0
        '
        'PanelControl17
        '
        Me.PanelControl17.Controls.Add(Me.NavBarControl1)
        Me.PanelControl17.Controls.Add(Me.fraLayout)
        Me.PanelControl17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl17.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl17.Name = "PanelControl17"
        Me.PanelControl17.Size = New System.Drawing.Size(124, 637)
        Me.PanelControl17.TabIndex = 0
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navPrincipal
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navPrincipal})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navCarregar, Me.navExportar})
        Me.NavBarControl1.Location = New System.Drawing.Point(2, 2)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 120
        Me.NavBarControl1.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl1.Size = New System.Drawing.Size(120, 559)
        Me.NavBarControl1.TabIndex = 33
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'navPrincipal
        '
        Me.navPrincipal.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navPrincipal.Appearance.Options.UseFont = True
        Me.navPrincipal.Appearance.Options.UseTextOptions = True
        Me.navPrincipal.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navPrincipal.Caption = "Home"
        Me.navPrincipal.Expanded = True
        Me.navPrincipal.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navCarregar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navExportar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.navPrincipal.Name = "navPrincipal"
        '
        'navCarregar
        '
        Me.navCarregar.Appearance.Options.UseTextOptions = True
        Me.navCarregar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navCarregar.Caption = "Carregar Listagem"
        Me.navCarregar.ImageOptions.SvgImage = CType(resources.GetObject("navCarregar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navCarregar.Name = "navCarregar"
        Me.navCarregar.Tag = "200100010"
        '
        'navExportar
        '
        Me.navExportar.Appearance.Options.UseTextOptions = True
        Me.navExportar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navExportar.Caption = "Exportar"
        Me.navExportar.ImageOptions.SvgImage = CType(resources.GetObject("navExportar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navExportar.Name = "navExportar"
        Me.navExportar.Tag = "200100020"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'fraLayout
        '
        Me.fraLayout.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraLayout.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraLayout.AppearanceCaption.Options.UseFont = True
        Me.fraLayout.AppearanceCaption.Options.UseForeColor = True
        Me.fraLayout.Controls.Add(Me.cmdExcluirLayout)
        Me.fraLayout.Controls.Add(Me.cmdSalvarLayout)
        Me.fraLayout.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fraLayout.Location = New System.Drawing.Point(2, 561)
        Me.fraLayout.Name = "fraLayout"
        Me.fraLayout.Size = New System.Drawing.Size(120, 74)
        Me.fraLayout.TabIndex = 32
        Me.fraLayout.Text = "Layout"
        '
        'cmdExcluirLayout
        '
        Me.cmdExcluirLayout.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdExcluirLayout.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdExcluirLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdExcluirLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdExcluirLayout.Location = New System.Drawing.Point(60, 22)
        Me.cmdExcluirLayout.Name = "cmdExcluirLayout"
        Me.cmdExcluirLayout.Size = New System.Drawing.Size(58, 50)
        Me.cmdExcluirLayout.TabIndex = 1
        '
        'cmdSalvarLayout
        '
        Me.cmdSalvarLayout.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdSalvarLayout.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdSalvarLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvarLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvarLayout.Location = New System.Drawing.Point(2, 22)
        Me.cmdSalvarLayout.Name = "cmdSalvarLayout"
        Me.cmdSalvarLayout.Size = New System.Drawing.Size(58, 50)
        Me.cmdSalvarLayout.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.FunccadastroBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(124, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemLookUpEdit3, Me.RepositoryItemLookUpEdit4, Me.RepositoryItemLookUpEdit5, Me.RepositoryItemLookUpEdit6, Me.RepositoryItemLookUpEdit7, Me.RepositoryItemLookUpEdit8})
        Me.GridControl1.Size = New System.Drawing.Size(874, 670)
        Me.GridControl1.TabIndex = 67
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'FunccadastroBindingSource
        '
        Me.FunccadastroBindingSource.DataMember = "func_cadastro"
        Me.FunccadastroBindingSource.DataSource = Me.DsFuncionarios
        '
        'DsFuncionarios
        '
        Me.DsFuncionarios.DataSetName = "dsFuncionarios"
        Me.DsFuncionarios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnome, Me.colcod_lojatrabalho, Me.colcod_lojaregistro, Me.colcod_funcao, Me.colcod_vendedor, Me.colcod_horario, Me.colcod_status, Me.colcod_sexo, Me.colcod_ecivil, Me.colcod_escolaridade, Me.colsalario, Me.colnascimento, Me.coladmissao, Me.coldemissao, Me.colmotivodemissao, Me.colcpf, Me.colrg_numero, Me.colrg_data, Me.colcarteiratrabalho, Me.colpis, Me.colnomepai, Me.colnomemae, Me.colnaturalidade, Me.colobs, Me.colcep, Me.coltipologradouro, Me.collogradouro, Me.colnumero, Me.colcomplemento, Me.colcidade, Me.colestado, Me.colemail, Me.colfones, Me.colbairro, Me.coldtregistro, Me.coltituloeleitor})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vlbruto", Nothing, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vldesconto", Nothing, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vlliquido", Nothing, "{0:n2}")})
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsDetail.EnableMasterViewMode = False
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowDetailButtons = False
        '
        'colnome
        '
        Me.colnome.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnome.AppearanceCell.Options.UseFont = True
        Me.colnome.AppearanceCell.Options.UseTextOptions = True
        Me.colnome.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnome.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnome.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnome.AppearanceHeader.Options.UseFont = True
        Me.colnome.AppearanceHeader.Options.UseTextOptions = True
        Me.colnome.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnome.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnome.Caption = "Nome"
        Me.colnome.FieldName = "nome"
        Me.colnome.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colnome.Name = "colnome"
        Me.colnome.OptionsColumn.AllowEdit = False
        Me.colnome.OptionsColumn.AllowFocus = False
        Me.colnome.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colnome.Visible = True
        Me.colnome.VisibleIndex = 0
        Me.colnome.Width = 442
        '
        'colcod_lojatrabalho
        '
        Me.colcod_lojatrabalho.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_lojatrabalho.AppearanceCell.Options.UseFont = True
        Me.colcod_lojatrabalho.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_lojatrabalho.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_lojatrabalho.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_lojatrabalho.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_lojatrabalho.AppearanceHeader.Options.UseFont = True
        Me.colcod_lojatrabalho.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_lojatrabalho.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_lojatrabalho.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_lojatrabalho.Caption = "Loja Trabalho"
        Me.colcod_lojatrabalho.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colcod_lojatrabalho.FieldName = "cod_lojatrabalho"
        Me.colcod_lojatrabalho.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcod_lojatrabalho.Name = "colcod_lojatrabalho"
        Me.colcod_lojatrabalho.OptionsColumn.AllowEdit = False
        Me.colcod_lojatrabalho.OptionsColumn.AllowFocus = False
        Me.colcod_lojatrabalho.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fantasia", "Loja")})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.LojaBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "fantasia"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "codigo"
        '
        'LojaBindingSource
        '
        Me.LojaBindingSource.DataMember = "loja"
        Me.LojaBindingSource.DataSource = Me.DsCadastros
        '
        'DsCadastros
        '
        Me.DsCadastros.DataSetName = "dsCadastros"
        Me.DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colcod_lojaregistro
        '
        Me.colcod_lojaregistro.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_lojaregistro.AppearanceCell.Options.UseFont = True
        Me.colcod_lojaregistro.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_lojaregistro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_lojaregistro.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_lojaregistro.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_lojaregistro.AppearanceHeader.Options.UseFont = True
        Me.colcod_lojaregistro.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_lojaregistro.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_lojaregistro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_lojaregistro.Caption = "Loja Registro"
        Me.colcod_lojaregistro.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colcod_lojaregistro.FieldName = "cod_lojaregistro"
        Me.colcod_lojaregistro.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcod_lojaregistro.Name = "colcod_lojaregistro"
        Me.colcod_lojaregistro.OptionsColumn.AllowEdit = False
        Me.colcod_lojaregistro.OptionsColumn.AllowFocus = False
        Me.colcod_lojaregistro.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colcod_funcao
        '
        Me.colcod_funcao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_funcao.AppearanceCell.Options.UseFont = True
        Me.colcod_funcao.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_funcao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_funcao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_funcao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_funcao.AppearanceHeader.Options.UseFont = True
        Me.colcod_funcao.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_funcao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_funcao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_funcao.Caption = "Função"
        Me.colcod_funcao.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcod_funcao.FieldName = "cod_funcao"
        Me.colcod_funcao.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcod_funcao.Name = "colcod_funcao"
        Me.colcod_funcao.OptionsColumn.AllowEdit = False
        Me.colcod_funcao.OptionsColumn.AllowFocus = False
        Me.colcod_funcao.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcod_funcao.Visible = True
        Me.colcod_funcao.VisibleIndex = 1
        Me.colcod_funcao.Width = 201
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Função", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.Default)})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.FuncfuncaoBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'FuncfuncaoBindingSource
        '
        Me.FuncfuncaoBindingSource.DataMember = "func_funcao"
        Me.FuncfuncaoBindingSource.DataSource = Me.DsFuncionarios
        '
        'colcod_vendedor
        '
        Me.colcod_vendedor.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_vendedor.AppearanceCell.Options.UseFont = True
        Me.colcod_vendedor.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_vendedor.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_vendedor.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_vendedor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_vendedor.AppearanceHeader.Options.UseFont = True
        Me.colcod_vendedor.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_vendedor.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_vendedor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_vendedor.Caption = "Vendedor Relacionado"
        Me.colcod_vendedor.ColumnEdit = Me.RepositoryItemLookUpEdit5
        Me.colcod_vendedor.FieldName = "cod_vendedor"
        Me.colcod_vendedor.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcod_vendedor.Name = "colcod_vendedor"
        Me.colcod_vendedor.OptionsColumn.AllowEdit = False
        Me.colcod_vendedor.OptionsColumn.AllowFocus = False
        Me.colcod_vendedor.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'RepositoryItemLookUpEdit5
        '
        Me.RepositoryItemLookUpEdit5.AutoHeight = False
        Me.RepositoryItemLookUpEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit5.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Vendedor Relacionado", 57, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.Default)})
        Me.RepositoryItemLookUpEdit5.DataSource = Me.VendedorBindingSource
        Me.RepositoryItemLookUpEdit5.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit5.Name = "RepositoryItemLookUpEdit5"
        Me.RepositoryItemLookUpEdit5.NullText = ""
        Me.RepositoryItemLookUpEdit5.ValueMember = "codigo"
        '
        'VendedorBindingSource
        '
        Me.VendedorBindingSource.DataMember = "vendedor"
        Me.VendedorBindingSource.DataSource = Me.DsCadastros
        '
        'colcod_horario
        '
        Me.colcod_horario.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_horario.AppearanceCell.Options.UseFont = True
        Me.colcod_horario.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_horario.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_horario.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_horario.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_horario.AppearanceHeader.Options.UseFont = True
        Me.colcod_horario.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_horario.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_horario.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_horario.Caption = "Horário"
        Me.colcod_horario.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.colcod_horario.FieldName = "cod_horario"
        Me.colcod_horario.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcod_horario.Name = "colcod_horario"
        Me.colcod_horario.OptionsColumn.AllowEdit = False
        Me.colcod_horario.OptionsColumn.AllowFocus = False
        Me.colcod_horario.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Horário", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.Default)})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.FunchorarioBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.ValueMember = "codigo"
        '
        'FunchorarioBindingSource
        '
        Me.FunchorarioBindingSource.DataMember = "func_horario"
        Me.FunchorarioBindingSource.DataSource = Me.DsFuncionarios
        '
        'colcod_status
        '
        Me.colcod_status.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_status.AppearanceCell.Options.UseFont = True
        Me.colcod_status.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_status.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_status.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_status.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_status.AppearanceHeader.Options.UseFont = True
        Me.colcod_status.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_status.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_status.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_status.Caption = "Status"
        Me.colcod_status.ColumnEdit = Me.RepositoryItemLookUpEdit4
        Me.colcod_status.FieldName = "cod_status"
        Me.colcod_status.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcod_status.Name = "colcod_status"
        Me.colcod_status.OptionsColumn.AllowEdit = False
        Me.colcod_status.OptionsColumn.AllowFocus = False
        Me.colcod_status.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcod_status.Visible = True
        Me.colcod_status.VisibleIndex = 2
        Me.colcod_status.Width = 203
        '
        'RepositoryItemLookUpEdit4
        '
        Me.RepositoryItemLookUpEdit4.AutoHeight = False
        Me.RepositoryItemLookUpEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit4.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.Default)})
        Me.RepositoryItemLookUpEdit4.DataSource = Me.FuncstatusBindingSource
        Me.RepositoryItemLookUpEdit4.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit4.Name = "RepositoryItemLookUpEdit4"
        Me.RepositoryItemLookUpEdit4.ValueMember = "codigo"
        '
        'FuncstatusBindingSource
        '
        Me.FuncstatusBindingSource.DataMember = "func_status"
        Me.FuncstatusBindingSource.DataSource = Me.DsFuncionarios
        '
        'colcod_sexo
        '
        Me.colcod_sexo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_sexo.AppearanceCell.Options.UseFont = True
        Me.colcod_sexo.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_sexo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_sexo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_sexo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_sexo.AppearanceHeader.Options.UseFont = True
        Me.colcod_sexo.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_sexo.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_sexo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_sexo.Caption = "Sexo"
        Me.colcod_sexo.ColumnEdit = Me.RepositoryItemLookUpEdit6
        Me.colcod_sexo.FieldName = "cod_sexo"
        Me.colcod_sexo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcod_sexo.Name = "colcod_sexo"
        Me.colcod_sexo.OptionsColumn.AllowEdit = False
        Me.colcod_sexo.OptionsColumn.AllowFocus = False
        Me.colcod_sexo.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'RepositoryItemLookUpEdit6
        '
        Me.RepositoryItemLookUpEdit6.AutoHeight = False
        Me.RepositoryItemLookUpEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit6.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Sexo", 57, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.Default)})
        Me.RepositoryItemLookUpEdit6.DataSource = Me.AsexoBindingSource
        Me.RepositoryItemLookUpEdit6.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit6.Name = "RepositoryItemLookUpEdit6"
        Me.RepositoryItemLookUpEdit6.ValueMember = "codigo"
        '
        'AsexoBindingSource
        '
        Me.AsexoBindingSource.DataMember = "a_sexo"
        Me.AsexoBindingSource.DataSource = Me.DsClientes
        '
        'DsClientes
        '
        Me.DsClientes.DataSetName = "dsClientes"
        Me.DsClientes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colcod_ecivil
        '
        Me.colcod_ecivil.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_ecivil.AppearanceCell.Options.UseFont = True
        Me.colcod_ecivil.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_ecivil.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_ecivil.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_ecivil.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_ecivil.AppearanceHeader.Options.UseFont = True
        Me.colcod_ecivil.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_ecivil.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_ecivil.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_ecivil.Caption = "Estado Civil"
        Me.colcod_ecivil.ColumnEdit = Me.RepositoryItemLookUpEdit8
        Me.colcod_ecivil.FieldName = "cod_ecivil"
        Me.colcod_ecivil.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcod_ecivil.Name = "colcod_ecivil"
        Me.colcod_ecivil.OptionsColumn.AllowEdit = False
        Me.colcod_ecivil.OptionsColumn.AllowFocus = False
        Me.colcod_ecivil.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'RepositoryItemLookUpEdit8
        '
        Me.RepositoryItemLookUpEdit8.AutoHeight = False
        Me.RepositoryItemLookUpEdit8.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit8.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Estado Civil", 57, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.Default)})
        Me.RepositoryItemLookUpEdit8.DataSource = Me.AecivilBindingSource
        Me.RepositoryItemLookUpEdit8.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit8.Name = "RepositoryItemLookUpEdit8"
        Me.RepositoryItemLookUpEdit8.ValueMember = "codigo"
        '
        'AecivilBindingSource
        '
        Me.AecivilBindingSource.DataMember = "a_ecivil"
        Me.AecivilBindingSource.DataSource = Me.DsFuncionarios
        '
        'colcod_escolaridade
        '
        Me.colcod_escolaridade.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_escolaridade.AppearanceCell.Options.UseFont = True
        Me.colcod_escolaridade.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_escolaridade.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_escolaridade.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_escolaridade.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_escolaridade.AppearanceHeader.Options.UseFont = True
        Me.colcod_escolaridade.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_escolaridade.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_escolaridade.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_escolaridade.Caption = "Escolaridade"
        Me.colcod_escolaridade.ColumnEdit = Me.RepositoryItemLookUpEdit7
        Me.colcod_escolaridade.FieldName = "cod_escolaridade"
        Me.colcod_escolaridade.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcod_escolaridade.Name = "colcod_escolaridade"
        Me.colcod_escolaridade.OptionsColumn.AllowEdit = False
        Me.colcod_escolaridade.OptionsColumn.AllowFocus = False
        Me.colcod_escolaridade.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'RepositoryItemLookUpEdit7
        '
        Me.RepositoryItemLookUpEdit7.AutoHeight = False
        Me.RepositoryItemLookUpEdit7.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit7.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Escolaridade", 57, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.Default)})
        Me.RepositoryItemLookUpEdit7.DataSource = Me.FuncescolaridadeBindingSource
        Me.RepositoryItemLookUpEdit7.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit7.Name = "RepositoryItemLookUpEdit7"
        Me.RepositoryItemLookUpEdit7.ValueMember = "codigo"
        '
        'FuncescolaridadeBindingSource
        '
        Me.FuncescolaridadeBindingSource.DataMember = "func_escolaridade"
        Me.FuncescolaridadeBindingSource.DataSource = Me.DsFuncionarios
        '
        'colsalario
        '
        Me.colsalario.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colsalario.AppearanceCell.Options.UseFont = True
        Me.colsalario.AppearanceCell.Options.UseTextOptions = True
        Me.colsalario.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colsalario.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colsalario.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colsalario.AppearanceHeader.Options.UseFont = True
        Me.colsalario.AppearanceHeader.Options.UseTextOptions = True
        Me.colsalario.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colsalario.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colsalario.Caption = "Salário"
        Me.colsalario.FieldName = "salario"
        Me.colsalario.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colsalario.Name = "colsalario"
        Me.colsalario.OptionsColumn.AllowEdit = False
        Me.colsalario.OptionsColumn.AllowFocus = False
        Me.colsalario.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colnascimento
        '
        Me.colnascimento.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnascimento.AppearanceCell.Options.UseFont = True
        Me.colnascimento.AppearanceCell.Options.UseTextOptions = True
        Me.colnascimento.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnascimento.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnascimento.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnascimento.AppearanceHeader.Options.UseFont = True
        Me.colnascimento.AppearanceHeader.Options.UseTextOptions = True
        Me.colnascimento.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnascimento.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnascimento.Caption = "Nascimento"
        Me.colnascimento.FieldName = "nascimento"
        Me.colnascimento.Name = "colnascimento"
        Me.colnascimento.OptionsColumn.AllowEdit = False
        Me.colnascimento.OptionsColumn.AllowFocus = False
        Me.colnascimento.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'coladmissao
        '
        Me.coladmissao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coladmissao.AppearanceCell.Options.UseFont = True
        Me.coladmissao.AppearanceCell.Options.UseTextOptions = True
        Me.coladmissao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coladmissao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coladmissao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coladmissao.AppearanceHeader.Options.UseFont = True
        Me.coladmissao.AppearanceHeader.Options.UseTextOptions = True
        Me.coladmissao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coladmissao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coladmissao.Caption = "Data Admissão"
        Me.coladmissao.FieldName = "admissao"
        Me.coladmissao.Name = "coladmissao"
        Me.coladmissao.OptionsColumn.AllowEdit = False
        Me.coladmissao.OptionsColumn.AllowFocus = False
        Me.coladmissao.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'coldemissao
        '
        Me.coldemissao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldemissao.AppearanceCell.Options.UseFont = True
        Me.coldemissao.AppearanceCell.Options.UseTextOptions = True
        Me.coldemissao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldemissao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldemissao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldemissao.AppearanceHeader.Options.UseFont = True
        Me.coldemissao.AppearanceHeader.Options.UseTextOptions = True
        Me.coldemissao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldemissao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldemissao.Caption = "Data Demissão"
        Me.coldemissao.FieldName = "demissao"
        Me.coldemissao.Name = "coldemissao"
        Me.coldemissao.OptionsColumn.AllowEdit = False
        Me.coldemissao.OptionsColumn.AllowFocus = False
        Me.coldemissao.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colmotivodemissao
        '
        Me.colmotivodemissao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmotivodemissao.AppearanceCell.Options.UseFont = True
        Me.colmotivodemissao.AppearanceCell.Options.UseTextOptions = True
        Me.colmotivodemissao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmotivodemissao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmotivodemissao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmotivodemissao.AppearanceHeader.Options.UseFont = True
        Me.colmotivodemissao.AppearanceHeader.Options.UseTextOptions = True
        Me.colmotivodemissao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmotivodemissao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmotivodemissao.Caption = "Motivo Demissão"
        Me.colmotivodemissao.FieldName = "motivodemissao"
        Me.colmotivodemissao.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colmotivodemissao.Name = "colmotivodemissao"
        Me.colmotivodemissao.OptionsColumn.AllowEdit = False
        Me.colmotivodemissao.OptionsColumn.AllowFocus = False
        Me.colmotivodemissao.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colcpf
        '
        Me.colcpf.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcpf.AppearanceCell.Options.UseFont = True
        Me.colcpf.AppearanceCell.Options.UseTextOptions = True
        Me.colcpf.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcpf.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcpf.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcpf.AppearanceHeader.Options.UseFont = True
        Me.colcpf.AppearanceHeader.Options.UseTextOptions = True
        Me.colcpf.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcpf.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcpf.Caption = "CPF"
        Me.colcpf.FieldName = "cpf"
        Me.colcpf.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcpf.Name = "colcpf"
        Me.colcpf.OptionsColumn.AllowEdit = False
        Me.colcpf.OptionsColumn.AllowFocus = False
        Me.colcpf.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colrg_numero
        '
        Me.colrg_numero.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colrg_numero.AppearanceCell.Options.UseFont = True
        Me.colrg_numero.AppearanceCell.Options.UseTextOptions = True
        Me.colrg_numero.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colrg_numero.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colrg_numero.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colrg_numero.AppearanceHeader.Options.UseFont = True
        Me.colrg_numero.AppearanceHeader.Options.UseTextOptions = True
        Me.colrg_numero.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colrg_numero.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colrg_numero.Caption = "RG"
        Me.colrg_numero.FieldName = "rg_numero"
        Me.colrg_numero.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colrg_numero.Name = "colrg_numero"
        Me.colrg_numero.OptionsColumn.AllowEdit = False
        Me.colrg_numero.OptionsColumn.AllowFocus = False
        Me.colrg_numero.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colrg_data
        '
        Me.colrg_data.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colrg_data.AppearanceCell.Options.UseFont = True
        Me.colrg_data.AppearanceCell.Options.UseTextOptions = True
        Me.colrg_data.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colrg_data.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colrg_data.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colrg_data.AppearanceHeader.Options.UseFont = True
        Me.colrg_data.AppearanceHeader.Options.UseTextOptions = True
        Me.colrg_data.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colrg_data.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colrg_data.Caption = "Emissão RG"
        Me.colrg_data.FieldName = "rg_data"
        Me.colrg_data.Name = "colrg_data"
        Me.colrg_data.OptionsColumn.AllowEdit = False
        Me.colrg_data.OptionsColumn.AllowFocus = False
        Me.colrg_data.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colcarteiratrabalho
        '
        Me.colcarteiratrabalho.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcarteiratrabalho.AppearanceCell.Options.UseFont = True
        Me.colcarteiratrabalho.AppearanceCell.Options.UseTextOptions = True
        Me.colcarteiratrabalho.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcarteiratrabalho.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcarteiratrabalho.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcarteiratrabalho.AppearanceHeader.Options.UseFont = True
        Me.colcarteiratrabalho.AppearanceHeader.Options.UseTextOptions = True
        Me.colcarteiratrabalho.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcarteiratrabalho.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcarteiratrabalho.Caption = "CPT"
        Me.colcarteiratrabalho.FieldName = "carteiratrabalho"
        Me.colcarteiratrabalho.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcarteiratrabalho.Name = "colcarteiratrabalho"
        Me.colcarteiratrabalho.OptionsColumn.AllowEdit = False
        Me.colcarteiratrabalho.OptionsColumn.AllowFocus = False
        Me.colcarteiratrabalho.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colpis
        '
        Me.colpis.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpis.AppearanceCell.Options.UseFont = True
        Me.colpis.AppearanceCell.Options.UseTextOptions = True
        Me.colpis.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpis.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpis.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpis.AppearanceHeader.Options.UseFont = True
        Me.colpis.AppearanceHeader.Options.UseTextOptions = True
        Me.colpis.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpis.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpis.Caption = "PIS"
        Me.colpis.FieldName = "pis"
        Me.colpis.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colpis.Name = "colpis"
        Me.colpis.OptionsColumn.AllowEdit = False
        Me.colpis.OptionsColumn.AllowFocus = False
        Me.colpis.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colnomepai
        '
        Me.colnomepai.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnomepai.AppearanceCell.Options.UseFont = True
        Me.colnomepai.AppearanceCell.Options.UseTextOptions = True
        Me.colnomepai.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnomepai.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnomepai.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnomepai.AppearanceHeader.Options.UseFont = True
        Me.colnomepai.AppearanceHeader.Options.UseTextOptions = True
        Me.colnomepai.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnomepai.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnomepai.Caption = "Nome do Pai"
        Me.colnomepai.FieldName = "nomepai"
        Me.colnomepai.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colnomepai.Name = "colnomepai"
        Me.colnomepai.OptionsColumn.AllowEdit = False
        Me.colnomepai.OptionsColumn.AllowFocus = False
        Me.colnomepai.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colnomemae
        '
        Me.colnomemae.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnomemae.AppearanceCell.Options.UseFont = True
        Me.colnomemae.AppearanceCell.Options.UseTextOptions = True
        Me.colnomemae.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnomemae.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnomemae.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnomemae.AppearanceHeader.Options.UseFont = True
        Me.colnomemae.AppearanceHeader.Options.UseTextOptions = True
        Me.colnomemae.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnomemae.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnomemae.Caption = "Nome da Mãe"
        Me.colnomemae.FieldName = "nomemae"
        Me.colnomemae.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colnomemae.Name = "colnomemae"
        Me.colnomemae.OptionsColumn.AllowEdit = False
        Me.colnomemae.OptionsColumn.AllowFocus = False
        Me.colnomemae.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colnaturalidade
        '
        Me.colnaturalidade.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnaturalidade.AppearanceCell.Options.UseFont = True
        Me.colnaturalidade.AppearanceCell.Options.UseTextOptions = True
        Me.colnaturalidade.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnaturalidade.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnaturalidade.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnaturalidade.AppearanceHeader.Options.UseFont = True
        Me.colnaturalidade.AppearanceHeader.Options.UseTextOptions = True
        Me.colnaturalidade.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnaturalidade.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnaturalidade.Caption = "Naturalidade"
        Me.colnaturalidade.FieldName = "naturalidade"
        Me.colnaturalidade.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colnaturalidade.Name = "colnaturalidade"
        Me.colnaturalidade.OptionsColumn.AllowEdit = False
        Me.colnaturalidade.OptionsColumn.AllowFocus = False
        Me.colnaturalidade.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colobs
        '
        Me.colobs.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colobs.AppearanceCell.Options.UseFont = True
        Me.colobs.AppearanceCell.Options.UseTextOptions = True
        Me.colobs.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colobs.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colobs.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colobs.AppearanceHeader.Options.UseFont = True
        Me.colobs.AppearanceHeader.Options.UseTextOptions = True
        Me.colobs.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colobs.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colobs.Caption = "Observações"
        Me.colobs.FieldName = "obs"
        Me.colobs.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colobs.Name = "colobs"
        Me.colobs.OptionsColumn.AllowEdit = False
        Me.colobs.OptionsColumn.AllowFocus = False
        Me.colobs.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colcep
        '
        Me.colcep.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcep.AppearanceCell.Options.UseFont = True
        Me.colcep.AppearanceCell.Options.UseTextOptions = True
        Me.colcep.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcep.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcep.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcep.AppearanceHeader.Options.UseFont = True
        Me.colcep.AppearanceHeader.Options.UseTextOptions = True
        Me.colcep.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcep.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcep.Caption = "CEP"
        Me.colcep.FieldName = "cep"
        Me.colcep.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcep.Name = "colcep"
        Me.colcep.OptionsColumn.AllowEdit = False
        Me.colcep.OptionsColumn.AllowFocus = False
        Me.colcep.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'coltipologradouro
        '
        Me.coltipologradouro.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltipologradouro.AppearanceCell.Options.UseFont = True
        Me.coltipologradouro.AppearanceCell.Options.UseTextOptions = True
        Me.coltipologradouro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltipologradouro.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltipologradouro.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltipologradouro.AppearanceHeader.Options.UseFont = True
        Me.coltipologradouro.AppearanceHeader.Options.UseTextOptions = True
        Me.coltipologradouro.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltipologradouro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltipologradouro.Caption = "Tipo de Logradouro"
        Me.coltipologradouro.FieldName = "tipologradouro"
        Me.coltipologradouro.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.coltipologradouro.Name = "coltipologradouro"
        Me.coltipologradouro.OptionsColumn.AllowEdit = False
        Me.coltipologradouro.OptionsColumn.AllowFocus = False
        Me.coltipologradouro.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'collogradouro
        '
        Me.collogradouro.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.collogradouro.AppearanceCell.Options.UseFont = True
        Me.collogradouro.AppearanceCell.Options.UseTextOptions = True
        Me.collogradouro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.collogradouro.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.collogradouro.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.collogradouro.AppearanceHeader.Options.UseFont = True
        Me.collogradouro.AppearanceHeader.Options.UseTextOptions = True
        Me.collogradouro.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.collogradouro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.collogradouro.Caption = "Logradouro"
        Me.collogradouro.FieldName = "logradouro"
        Me.collogradouro.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.collogradouro.Name = "collogradouro"
        Me.collogradouro.OptionsColumn.AllowEdit = False
        Me.collogradouro.OptionsColumn.AllowFocus = False
        Me.collogradouro.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colnumero
        '
        Me.colnumero.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnumero.AppearanceCell.Options.UseFont = True
        Me.colnumero.AppearanceCell.Options.UseTextOptions = True
        Me.colnumero.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnumero.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnumero.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnumero.AppearanceHeader.Options.UseFont = True
        Me.colnumero.AppearanceHeader.Options.UseTextOptions = True
        Me.colnumero.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnumero.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnumero.Caption = "Nº"
        Me.colnumero.FieldName = "numero"
        Me.colnumero.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colnumero.Name = "colnumero"
        Me.colnumero.OptionsColumn.AllowEdit = False
        Me.colnumero.OptionsColumn.AllowFocus = False
        Me.colnumero.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colcomplemento
        '
        Me.colcomplemento.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcomplemento.AppearanceCell.Options.UseFont = True
        Me.colcomplemento.AppearanceCell.Options.UseTextOptions = True
        Me.colcomplemento.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcomplemento.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcomplemento.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcomplemento.AppearanceHeader.Options.UseFont = True
        Me.colcomplemento.AppearanceHeader.Options.UseTextOptions = True
        Me.colcomplemento.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcomplemento.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcomplemento.Caption = "Complemento"
        Me.colcomplemento.FieldName = "complemento"
        Me.colcomplemento.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcomplemento.Name = "colcomplemento"
        Me.colcomplemento.OptionsColumn.AllowEdit = False
        Me.colcomplemento.OptionsColumn.AllowFocus = False
        Me.colcomplemento.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colcidade
        '
        Me.colcidade.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcidade.AppearanceCell.Options.UseFont = True
        Me.colcidade.AppearanceCell.Options.UseTextOptions = True
        Me.colcidade.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcidade.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcidade.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcidade.AppearanceHeader.Options.UseFont = True
        Me.colcidade.AppearanceHeader.Options.UseTextOptions = True
        Me.colcidade.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcidade.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcidade.Caption = "Cidade"
        Me.colcidade.FieldName = "cidade"
        Me.colcidade.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcidade.Name = "colcidade"
        Me.colcidade.OptionsColumn.AllowEdit = False
        Me.colcidade.OptionsColumn.AllowFocus = False
        Me.colcidade.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colestado
        '
        Me.colestado.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colestado.AppearanceCell.Options.UseFont = True
        Me.colestado.AppearanceCell.Options.UseTextOptions = True
        Me.colestado.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colestado.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colestado.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colestado.AppearanceHeader.Options.UseFont = True
        Me.colestado.AppearanceHeader.Options.UseTextOptions = True
        Me.colestado.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colestado.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colestado.Caption = "Estado"
        Me.colestado.FieldName = "estado"
        Me.colestado.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colestado.Name = "colestado"
        Me.colestado.OptionsColumn.AllowEdit = False
        Me.colestado.OptionsColumn.AllowFocus = False
        Me.colestado.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colemail
        '
        Me.colemail.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colemail.AppearanceCell.Options.UseFont = True
        Me.colemail.AppearanceCell.Options.UseTextOptions = True
        Me.colemail.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colemail.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colemail.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colemail.AppearanceHeader.Options.UseFont = True
        Me.colemail.AppearanceHeader.Options.UseTextOptions = True
        Me.colemail.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colemail.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colemail.Caption = "E-mail"
        Me.colemail.FieldName = "email"
        Me.colemail.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colemail.Name = "colemail"
        Me.colemail.OptionsColumn.AllowEdit = False
        Me.colemail.OptionsColumn.AllowFocus = False
        Me.colemail.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colfones
        '
        Me.colfones.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfones.AppearanceCell.Options.UseFont = True
        Me.colfones.AppearanceCell.Options.UseTextOptions = True
        Me.colfones.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colfones.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfones.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfones.AppearanceHeader.Options.UseFont = True
        Me.colfones.AppearanceHeader.Options.UseTextOptions = True
        Me.colfones.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colfones.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfones.Caption = "Telefones"
        Me.colfones.FieldName = "fones"
        Me.colfones.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colfones.Name = "colfones"
        Me.colfones.OptionsColumn.AllowEdit = False
        Me.colfones.OptionsColumn.AllowFocus = False
        Me.colfones.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colbairro
        '
        Me.colbairro.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colbairro.AppearanceCell.Options.UseFont = True
        Me.colbairro.AppearanceCell.Options.UseTextOptions = True
        Me.colbairro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colbairro.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colbairro.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colbairro.AppearanceHeader.Options.UseFont = True
        Me.colbairro.AppearanceHeader.Options.UseTextOptions = True
        Me.colbairro.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colbairro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colbairro.Caption = "Bairro"
        Me.colbairro.FieldName = "bairro"
        Me.colbairro.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colbairro.Name = "colbairro"
        Me.colbairro.OptionsColumn.AllowEdit = False
        Me.colbairro.OptionsColumn.AllowFocus = False
        Me.colbairro.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'coldtregistro
        '
        Me.coldtregistro.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtregistro.AppearanceCell.Options.UseFont = True
        Me.coldtregistro.AppearanceCell.Options.UseTextOptions = True
        Me.coldtregistro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtregistro.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtregistro.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtregistro.AppearanceHeader.Options.UseFont = True
        Me.coldtregistro.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtregistro.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtregistro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtregistro.Caption = "Data do Registro"
        Me.coldtregistro.FieldName = "dtregistro"
        Me.coldtregistro.Name = "coldtregistro"
        Me.coldtregistro.OptionsColumn.AllowEdit = False
        Me.coldtregistro.OptionsColumn.AllowFocus = False
        Me.coldtregistro.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'coltituloeleitor
        '
        Me.coltituloeleitor.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltituloeleitor.AppearanceCell.Options.UseFont = True
        Me.coltituloeleitor.AppearanceCell.Options.UseTextOptions = True
        Me.coltituloeleitor.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltituloeleitor.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltituloeleitor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltituloeleitor.AppearanceHeader.Options.UseFont = True
        Me.coltituloeleitor.AppearanceHeader.Options.UseTextOptions = True
        Me.coltituloeleitor.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltituloeleitor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltituloeleitor.Caption = "Título de Eleitor"
        Me.coltituloeleitor.FieldName = "tituloeleitor"
        Me.coltituloeleitor.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.coltituloeleitor.Name = "coltituloeleitor"
        Me.coltituloeleitor.OptionsColumn.AllowEdit = False
        Me.coltituloeleitor.OptionsColumn.AllowFocus = False
        Me.coltituloeleitor.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'frmFuncListagemGeral
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(998, 670)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl2)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmFuncListagemGeral"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Listagem Geral de Funcionários"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarControl2.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.ResumeLayout(False)
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl17.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLayout.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FunccadastroBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFuncionarios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FuncfuncaoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendedorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FunchorarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FuncstatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AsexoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AecivilBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FuncescolaridadeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents NavBarControl2 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents PanelControl17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents FunccadastroBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsFuncionarios As LordaNor.dsFuncionarios
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colnome As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_lojatrabalho As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_lojaregistro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_funcao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_vendedor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_horario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_status As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_sexo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_ecivil As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_escolaridade As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsalario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnascimento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coladmissao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldemissao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmotivodemissao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcpf As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colrg_numero As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colrg_data As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcarteiratrabalho As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpis As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnomepai As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnomemae As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnaturalidade As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colobs As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcep As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltipologradouro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collogradouro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnumero As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcomplemento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcidade As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colestado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colemail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbairro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtregistro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltituloeleitor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents fraLayout As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdExcluirLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSalvarLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navPrincipal As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navCarregar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navExportar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents LojaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCadastros As LordaNor.dsCadastros
    Friend WithEvents FuncfuncaoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FunchorarioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FuncstatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemLookUpEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents VendedorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemLookUpEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents AsexoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsClientes As LordaNor.dsClientes
    Friend WithEvents RepositoryItemLookUpEdit8 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents AecivilBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemLookUpEdit7 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents FuncescolaridadeBindingSource As System.Windows.Forms.BindingSource
End Class
