<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHistoricoRecebimento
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

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHistoricoRecebimento))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.PedcomprarecebecabecBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCompra = New LordaNor.dsCompra()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcod_loja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.coldata = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colusuario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.UsuarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLogin = New LordaNor.dsLogin()
        Me.colnumeronf = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalornf = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colemissaonf = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navBar1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navDetalhes = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navAlterarDados = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.fraLayout = New DevExpress.XtraEditors.GroupControl()
        Me.cmdExcluirLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSalvarLayout = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PedcomprarecebecabecBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuarioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLogin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLayout.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl9)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(643, 59)
        Me.PanelControl1.TabIndex = 20
        '
        'GroupControl9
        '
        Me.GroupControl9.Controls.Add(Me.LabelControl1)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl9.Location = New System.Drawing.Point(133, 2)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(508, 55)
        Me.GroupControl9.TabIndex = 18
        Me.GroupControl9.Text = "Fornecedor"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(2, 22)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.LabelControl1.Size = New System.Drawing.Size(504, 31)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "LabelControl1"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(131, 55)
        Me.GroupControl1.TabIndex = 19
        Me.GroupControl1.Text = "Nº do Pedido"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(2, 22)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(5)
        Me.LabelControl2.Size = New System.Drawing.Size(127, 31)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "LabelControl2"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.PedcomprarecebecabecBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 61)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2})
        Me.GridControl1.Size = New System.Drawing.Size(643, 589)
        Me.GridControl1.TabIndex = 21
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'PedcomprarecebecabecBindingSource
        '
        Me.PedcomprarecebecabecBindingSource.DataMember = "pedcompra_recebecabec"
        Me.PedcomprarecebecabecBindingSource.DataSource = Me.DsCompra
        '
        'DsCompra
        '
        Me.DsCompra.DataSetName = "dsCompra"
        Me.DsCompra.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridView1.Appearance.GroupFooter.Options.UseTextOptions = True
        Me.GridView1.Appearance.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridView1.ColumnPanelRowHeight = 35
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcod_loja, Me.coldata, Me.colusuario, Me.colnumeronf, Me.GridColumn2, Me.colvalornf, Me.colemissaonf, Me.GridColumn1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupCount = 1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "recebido", Nothing, "{0:n0}")})
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsDetail.EnableMasterViewMode = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colcod_loja, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colcod_loja
        '
        Me.colcod_loja.Caption = "Loja"
        Me.colcod_loja.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcod_loja.FieldName = "cod_loja"
        Me.colcod_loja.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcod_loja.Name = "colcod_loja"
        Me.colcod_loja.OptionsColumn.AllowEdit = False
        Me.colcod_loja.OptionsColumn.AllowFocus = False
        Me.colcod_loja.Visible = True
        Me.colcod_loja.VisibleIndex = 0
        Me.colcod_loja.Width = 77
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fantasia", "Loja", 49, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.LojaBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "fantasia"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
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
        'coldata
        '
        Me.coldata.AppearanceCell.Options.UseTextOptions = True
        Me.coldata.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coldata.AppearanceHeader.Options.UseTextOptions = True
        Me.coldata.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coldata.Caption = "Data"
        Me.coldata.DisplayFormat.FormatString = "d"
        Me.coldata.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldata.FieldName = "data"
        Me.coldata.Name = "coldata"
        Me.coldata.OptionsColumn.AllowEdit = False
        Me.coldata.OptionsColumn.AllowFocus = False
        Me.coldata.Visible = True
        Me.coldata.VisibleIndex = 0
        '
        'colusuario
        '
        Me.colusuario.Caption = "Usuário"
        Me.colusuario.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colusuario.FieldName = "usuario"
        Me.colusuario.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colusuario.Name = "colusuario"
        Me.colusuario.OptionsColumn.AllowEdit = False
        Me.colusuario.OptionsColumn.AllowFocus = False
        Me.colusuario.Visible = True
        Me.colusuario.VisibleIndex = 1
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Usuário", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.UsuarioBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "codigo"
        '
        'UsuarioBindingSource
        '
        Me.UsuarioBindingSource.DataMember = "usuario"
        Me.UsuarioBindingSource.DataSource = Me.DsLogin
        '
        'DsLogin
        '
        Me.DsLogin.DataSetName = "dsLogin"
        Me.DsLogin.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colnumeronf
        '
        Me.colnumeronf.AppearanceCell.Options.UseTextOptions = True
        Me.colnumeronf.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colnumeronf.AppearanceHeader.Options.UseTextOptions = True
        Me.colnumeronf.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colnumeronf.Caption = "Número NF"
        Me.colnumeronf.FieldName = "numeronf"
        Me.colnumeronf.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colnumeronf.Name = "colnumeronf"
        Me.colnumeronf.OptionsColumn.AllowEdit = False
        Me.colnumeronf.OptionsColumn.AllowFocus = False
        Me.colnumeronf.Visible = True
        Me.colnumeronf.VisibleIndex = 2
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.Caption = "Série NF"
        Me.GridColumn2.FieldName = "serienf"
        Me.GridColumn2.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 4
        '
        'colvalornf
        '
        Me.colvalornf.Caption = "Valor NF"
        Me.colvalornf.DisplayFormat.FormatString = "n2"
        Me.colvalornf.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalornf.FieldName = "valornf"
        Me.colvalornf.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colvalornf.Name = "colvalornf"
        Me.colvalornf.OptionsColumn.AllowEdit = False
        Me.colvalornf.OptionsColumn.AllowFocus = False
        Me.colvalornf.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valornf", "{0:n2}")})
        Me.colvalornf.Visible = True
        Me.colvalornf.VisibleIndex = 3
        '
        'colemissaonf
        '
        Me.colemissaonf.AppearanceCell.Options.UseTextOptions = True
        Me.colemissaonf.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colemissaonf.AppearanceHeader.Options.UseTextOptions = True
        Me.colemissaonf.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colemissaonf.Caption = "Emissão NF"
        Me.colemissaonf.DisplayFormat.FormatString = "d"
        Me.colemissaonf.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colemissaonf.FieldName = "emissaonf"
        Me.colemissaonf.Name = "colemissaonf"
        Me.colemissaonf.OptionsColumn.AllowEdit = False
        Me.colemissaonf.OptionsColumn.AllowFocus = False
        Me.colemissaonf.Visible = True
        Me.colemissaonf.VisibleIndex = 5
        Me.colemissaonf.Width = 77
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Qtd. Recebida"
        Me.GridColumn1.DisplayFormat.FormatString = "n0"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn1.FieldName = "qtdrecebida"
        Me.GridColumn1.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtdrecebida", "{0:n0}")})
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 6
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navBar1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navBar1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navImprimir, Me.navSair, Me.navDetalhes, Me.navAlterarDados})
        Me.NavBarControl1.Location = New System.Drawing.Point(2, 2)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 574)
        Me.NavBarControl1.TabIndex = 23
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'navBar1
        '
        Me.navBar1.Caption = "Home"
        Me.navBar1.Expanded = True
        Me.navBar1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navDetalhes), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navAlterarDados), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.navBar1.Name = "navBar1"
        '
        'navDetalhes
        '
        Me.navDetalhes.Appearance.Options.UseTextOptions = True
        Me.navDetalhes.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navDetalhes.Caption = "Detalhes"
        Me.navDetalhes.ImageOptions.SvgImage = CType(resources.GetObject("navDetalhes.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navDetalhes.Name = "navDetalhes"
        '
        'navImprimir
        '
        Me.navImprimir.Appearance.Options.UseTextOptions = True
        Me.navImprimir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navImprimir.Caption = "Imprimir"
        Me.navImprimir.ImageOptions.SvgImage = CType(resources.GetObject("navImprimir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimir.Name = "navImprimir"
        '
        'navAlterarDados
        '
        Me.navAlterarDados.Appearance.Options.UseTextOptions = True
        Me.navAlterarDados.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navAlterarDados.Caption = "Alterar Dados da NF"
        Me.navAlterarDados.ImageOptions.SvgImage = CType(resources.GetObject("navAlterarDados.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navAlterarDados.Name = "navAlterarDados"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GridControl1)
        Me.PanelControl2.Controls.Add(Me.PanelControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(125, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(647, 652)
        Me.PanelControl2.TabIndex = 24
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.NavBarControl1)
        Me.PanelControl3.Controls.Add(Me.fraLayout)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(125, 652)
        Me.PanelControl3.TabIndex = 25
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
        Me.fraLayout.Location = New System.Drawing.Point(2, 576)
        Me.fraLayout.Name = "fraLayout"
        Me.fraLayout.Size = New System.Drawing.Size(121, 74)
        Me.fraLayout.TabIndex = 32
        Me.fraLayout.Text = "Layout"
        '
        'cmdExcluirLayout
        '
        Me.cmdExcluirLayout.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdExcluirLayout.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdExcluirLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdExcluirLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdExcluirLayout.Location = New System.Drawing.Point(61, 22)
        Me.cmdExcluirLayout.Name = "cmdExcluirLayout"
        Me.cmdExcluirLayout.Size = New System.Drawing.Size(58, 50)
        Me.cmdExcluirLayout.TabIndex = 1
        '
        'cmdSalvarLayout
        '
        Me.cmdSalvarLayout.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdSalvarLayout.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdSalvarLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvarLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvarLayout.Location = New System.Drawing.Point(2, 22)
        Me.cmdSalvarLayout.Name = "cmdSalvarLayout"
        Me.cmdSalvarLayout.Size = New System.Drawing.Size(58, 50)
        Me.cmdSalvarLayout.TabIndex = 0
        '
        'frmHistoricoRecebimento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(772, 652)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl3)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmHistoricoRecebimento"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Histórico de Recebimento de Pedido"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PedcomprarecebecabecBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLogin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLayout.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DsCompra As LordaNor.dsCompra
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents DsCadastros As LordaNor.dsCadastros
    Friend WithEvents LojaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PedcomprarecebecabecBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colcod_loja As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldata As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colusuario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnumeronf As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalornf As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colemissaonf As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents DsLogin As LordaNor.dsLogin
    Friend WithEvents UsuarioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navBar1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navDetalhes As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraLayout As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdExcluirLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSalvarLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents navAlterarDados As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
End Class
