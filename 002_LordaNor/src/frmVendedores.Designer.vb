<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVendedores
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVendedores))
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.VendedorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcod_loja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colativo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.StatusgeralBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.VendedortipoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navSelecionar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navNovoVendedor = New DevExpress.XtraNavBar.NavBarItem()
        Me.navAlteraVendedor = New DevExpress.XtraNavBar.NavBarItem()
        Me.navStatus = New DevExpress.XtraNavBar.NavBarItem()
        Me.navGrupo = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.fraLayout = New DevExpress.XtraEditors.GroupControl()
        Me.cmdExcluirLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSalvarLayout = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendedorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusgeralBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendedortipoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLayout.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.VendedorBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(125, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit2, Me.RepositoryItemLookUpEdit3, Me.RepositoryItemLookUpEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(578, 662)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'VendedorBindingSource
        '
        Me.VendedorBindingSource.DataMember = "vendedor"
        Me.VendedorBindingSource.DataSource = Me.DsCadastros
        '
        'DsCadastros
        '
        Me.DsCadastros.DataSetName = "dsCadastros"
        Me.DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.ColumnPanelRowHeight = 30
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcod_loja, Me.coldescricao, Me.colativo, Me.GridColumn1, Me.GridColumn2})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupCount = 1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colcod_loja, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.coldescricao, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colcod_loja
        '
        Me.colcod_loja.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_loja.AppearanceCell.Options.UseFont = True
        Me.colcod_loja.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_loja.AppearanceHeader.Options.UseFont = True
        Me.colcod_loja.Caption = "Loja"
        Me.colcod_loja.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colcod_loja.FieldName = "cod_loja"
        Me.colcod_loja.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcod_loja.Name = "colcod_loja"
        Me.colcod_loja.OptionsColumn.AllowEdit = False
        Me.colcod_loja.OptionsColumn.AllowFocus = False
        Me.colcod_loja.Visible = True
        Me.colcod_loja.VisibleIndex = 0
        Me.colcod_loja.Width = 193
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fantasia", "Loja", 49, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.LojaBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "fantasia"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.NullText = "RETAGUARDA"
        Me.RepositoryItemLookUpEdit2.ValueMember = "codigo"
        '
        'LojaBindingSource
        '
        Me.LojaBindingSource.DataMember = "loja"
        Me.LojaBindingSource.DataSource = Me.DsCadastros
        '
        'coldescricao
        '
        Me.coldescricao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao.AppearanceCell.Options.UseFont = True
        Me.coldescricao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao.AppearanceHeader.Options.UseFont = True
        Me.coldescricao.Caption = "Nome"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.OptionsColumn.AllowEdit = False
        Me.coldescricao.OptionsColumn.AllowFocus = False
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 0
        Me.coldescricao.Width = 222
        '
        'colativo
        '
        Me.colativo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colativo.AppearanceCell.Options.UseFont = True
        Me.colativo.AppearanceCell.Options.UseTextOptions = True
        Me.colativo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colativo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colativo.AppearanceHeader.Options.UseFont = True
        Me.colativo.AppearanceHeader.Options.UseTextOptions = True
        Me.colativo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colativo.Caption = "Status"
        Me.colativo.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.colativo.FieldName = "ativo"
        Me.colativo.Name = "colativo"
        Me.colativo.OptionsColumn.AllowEdit = False
        Me.colativo.OptionsColumn.AllowFocus = False
        Me.colativo.Visible = True
        Me.colativo.VisibleIndex = 1
        Me.colativo.Width = 116
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.StatusgeralBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.ValueMember = "codigo"
        '
        'StatusgeralBindingSource
        '
        Me.StatusgeralBindingSource.DataMember = "status_geral"
        Me.StatusgeralBindingSource.DataSource = Me.DsCadastros
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "% Comissão"
        Me.GridColumn1.DisplayFormat.FormatString = "n2"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn1.FieldName = "comissao"
        Me.GridColumn1.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.Width = 97
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.Caption = "Tipo"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.GridColumn2.FieldName = "cod_tipo"
        Me.GridColumn2.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 3
        Me.GridColumn2.Width = 125
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.VendedortipoBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'VendedortipoBindingSource
        '
        Me.VendedortipoBindingSource.DataMember = "vendedor_tipo"
        Me.VendedortipoBindingSource.DataSource = Me.DsCadastros
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navNovoVendedor, Me.navSair, Me.navAlteraVendedor, Me.navStatus, Me.navSelecionar, Me.navGrupo})
        Me.NavBarControl1.Location = New System.Drawing.Point(2, 2)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 584)
        Me.NavBarControl1.TabIndex = 6
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Options.UseTextOptions = True
        Me.NavBarGroup1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.NavBarGroup1.Caption = "Home"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navSelecionar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navNovoVendedor), New DevExpress.XtraNavBar.NavBarItemLink(Me.navAlteraVendedor), New DevExpress.XtraNavBar.NavBarItemLink(Me.navStatus), New DevExpress.XtraNavBar.NavBarItemLink(Me.navGrupo), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navSelecionar
        '
        Me.navSelecionar.Appearance.Options.UseTextOptions = True
        Me.navSelecionar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSelecionar.Caption = "Selecionar"
        Me.navSelecionar.ImageOptions.SvgImage = CType(resources.GetObject("navSelecionar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSelecionar.Name = "navSelecionar"
        '
        'navNovoVendedor
        '
        Me.navNovoVendedor.Appearance.Options.UseTextOptions = True
        Me.navNovoVendedor.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navNovoVendedor.Caption = "Novo Vendedor"
        Me.navNovoVendedor.ImageOptions.SvgImage = CType(resources.GetObject("navNovoVendedor.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navNovoVendedor.Name = "navNovoVendedor"
        '
        'navAlteraVendedor
        '
        Me.navAlteraVendedor.Appearance.Options.UseTextOptions = True
        Me.navAlteraVendedor.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navAlteraVendedor.Caption = "Alterar Vendedor"
        Me.navAlteraVendedor.ImageOptions.SvgImage = CType(resources.GetObject("navAlteraVendedor.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navAlteraVendedor.Name = "navAlteraVendedor"
        '
        'navStatus
        '
        Me.navStatus.Appearance.Options.UseTextOptions = True
        Me.navStatus.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navStatus.Caption = "Ativar Inativar"
        Me.navStatus.ImageOptions.SvgImage = CType(resources.GetObject("navStatus.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navStatus.Name = "navStatus"
        '
        'navGrupo
        '
        Me.navGrupo.Appearance.Options.UseTextOptions = True
        Me.navGrupo.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navGrupo.Caption = "Atribuir Grupo"
        Me.navGrupo.ImageOptions.SvgImage = CType(resources.GetObject("navGrupo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navGrupo.Name = "navGrupo"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.NavBarControl1)
        Me.PanelControl1.Controls.Add(Me.fraLayout)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(125, 662)
        Me.PanelControl1.TabIndex = 7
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
        Me.fraLayout.Location = New System.Drawing.Point(2, 586)
        Me.fraLayout.Name = "fraLayout"
        Me.fraLayout.Size = New System.Drawing.Size(121, 74)
        Me.fraLayout.TabIndex = 34
        Me.fraLayout.Text = "Layout"
        '
        'cmdExcluirLayout
        '
        Me.cmdExcluirLayout.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdExcluirLayout.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdExcluirLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdExcluirLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdExcluirLayout.Location = New System.Drawing.Point(61, 22)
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
        'frmVendedores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(703, 662)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmVendedores"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Vendedores"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendedorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusgeralBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendedortipoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLayout.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcod_loja As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colativo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navNovoVendedor As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navAlteraVendedor As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navStatus As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents DsCadastros As dsCadastros
    Friend WithEvents VendedorBindingSource As BindingSource
    Friend WithEvents LojaBindingSource As BindingSource
    Friend WithEvents StatusgeralBindingSource As BindingSource
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraLayout As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdExcluirLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSalvarLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents navSelecionar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents VendedortipoBindingSource As BindingSource
    Friend WithEvents navGrupo As DevExpress.XtraNavBar.NavBarItem
End Class
